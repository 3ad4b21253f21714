<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_Reprocesos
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
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Status = New System.Windows.Forms.StatusStrip()
        Me.staLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.staProgress = New System.Windows.Forms.ToolStripProgressBar()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.grpProducto = New System.Windows.Forms.GroupBox()
        Me.tabPricipal = New System.Windows.Forms.TabControl()
        Me.tabProdNoConforme = New System.Windows.Forms.TabPage()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ddlProducto9 = New System.Windows.Forms.ComboBox()
        Me.ddlProducto8 = New System.Windows.Forms.ComboBox()
        Me.ddlProducto7 = New System.Windows.Forms.ComboBox()
        Me.ddlProducto6 = New System.Windows.Forms.ComboBox()
        Me.ddlProducto5 = New System.Windows.Forms.ComboBox()
        Me.ddlProducto4 = New System.Windows.Forms.ComboBox()
        Me.ddlProducto3 = New System.Windows.Forms.ComboBox()
        Me.ddlProducto2 = New System.Windows.Forms.ComboBox()
        Me.ddlProducto1 = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.chkItem1 = New System.Windows.Forms.CheckBox()
        Me.tbxKilo1 = New System.Windows.Forms.TextBox()
        Me.chkItem2 = New System.Windows.Forms.CheckBox()
        Me.tbxKilo2 = New System.Windows.Forms.TextBox()
        Me.chkItem3 = New System.Windows.Forms.CheckBox()
        Me.tbxKilo9 = New System.Windows.Forms.TextBox()
        Me.chkItem4 = New System.Windows.Forms.CheckBox()
        Me.tbxKilo8 = New System.Windows.Forms.TextBox()
        Me.chkItem5 = New System.Windows.Forms.CheckBox()
        Me.tbxKilo7 = New System.Windows.Forms.TextBox()
        Me.chkItem6 = New System.Windows.Forms.CheckBox()
        Me.tbxKilo6 = New System.Windows.Forms.TextBox()
        Me.chkItem7 = New System.Windows.Forms.CheckBox()
        Me.tbxKilo5 = New System.Windows.Forms.TextBox()
        Me.chkItem8 = New System.Windows.Forms.CheckBox()
        Me.tbxKilo4 = New System.Windows.Forms.TextBox()
        Me.chkItem9 = New System.Windows.Forms.CheckBox()
        Me.tbxKilo3 = New System.Windows.Forms.TextBox()
        Me.tbxCantidad3 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tbxCantidad4 = New System.Windows.Forms.TextBox()
        Me.tbxCantidad1 = New System.Windows.Forms.TextBox()
        Me.tbxCantidad5 = New System.Windows.Forms.TextBox()
        Me.tbxCantidad2 = New System.Windows.Forms.TextBox()
        Me.tbxCantidad6 = New System.Windows.Forms.TextBox()
        Me.tbxCantidad9 = New System.Windows.Forms.TextBox()
        Me.tbxCantidad7 = New System.Windows.Forms.TextBox()
        Me.tbxCantidad8 = New System.Windows.Forms.TextBox()
        Me.tabTratamientoAdoptado = New System.Windows.Forms.TabPage()
        Me.tbxTratamiento = New System.Windows.Forms.TextBox()
        Me.chkTratamiento7 = New System.Windows.Forms.CheckBox()
        Me.chkTratamiento6 = New System.Windows.Forms.CheckBox()
        Me.chkTratamiento5 = New System.Windows.Forms.CheckBox()
        Me.chkTratamiento1 = New System.Windows.Forms.CheckBox()
        Me.chkTratamiento4 = New System.Windows.Forms.CheckBox()
        Me.chkTratamiento2 = New System.Windows.Forms.CheckBox()
        Me.chkTratamiento3 = New System.Windows.Forms.CheckBox()
        Me.tabSeguimiento = New System.Windows.Forms.TabPage()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.tbxObservacion = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.dtpFechaResponsable = New System.Windows.Forms.DateTimePicker()
        Me.tbxResponsable = New System.Windows.Forms.TextBox()
        Me.chkSeguimiento1 = New System.Windows.Forms.CheckBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.chkSeguimiento2 = New System.Windows.Forms.CheckBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.chkSeguimiento3 = New System.Windows.Forms.CheckBox()
        Me.dtpFecha = New System.Windows.Forms.DateTimePicker()
        Me.lblfecha = New System.Windows.Forms.Label()
        Me.btnCancelar = New System.Windows.Forms.Button()
        Me.btnGrabar = New System.Windows.Forms.Button()
        Me.RAZON_SOCIAL = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.lblProducto = New System.Windows.Forms.Label()
        Me.tbxN_Programa = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnImprimir = New System.Windows.Forms.Button()
        Me.ddlrazonSocial = New System.Windows.Forms.ComboBox()
        Me.btnBuscar = New System.Windows.Forms.Button()
        Me.ddlReproceso = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.chkItem10 = New System.Windows.Forms.CheckBox()
        Me.ddlProducto10 = New System.Windows.Forms.ComboBox()
        Me.tbxKilo10 = New System.Windows.Forms.TextBox()
        Me.tbxCantidad10 = New System.Windows.Forms.TextBox()
        Me.ddlProducto11 = New System.Windows.Forms.ComboBox()
        Me.tbxKilo11 = New System.Windows.Forms.TextBox()
        Me.tbxCantidad11 = New System.Windows.Forms.TextBox()
        Me.chkItem11 = New System.Windows.Forms.CheckBox()
        Me.Status.SuspendLayout()
        Me.grpProducto.SuspendLayout()
        Me.tabPricipal.SuspendLayout()
        Me.tabProdNoConforme.SuspendLayout()
        Me.tabTratamientoAdoptado.SuspendLayout()
        Me.tabSeguimiento.SuspendLayout()
        Me.SuspendLayout()
        '
        'Status
        '
        Me.Status.AllowMerge = False
        Me.Status.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.staLabel, Me.staProgress, Me.ToolStripStatusLabel1})
        Me.Status.Location = New System.Drawing.Point(0, 518)
        Me.Status.Name = "Status"
        Me.Status.RenderMode = System.Windows.Forms.ToolStripRenderMode.ManagerRenderMode
        Me.Status.Size = New System.Drawing.Size(786, 22)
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
        Me.staLabel.Size = New System.Drawing.Size(771, 17)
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
        'grpProducto
        '
        Me.grpProducto.Controls.Add(Me.tabPricipal)
        Me.grpProducto.Location = New System.Drawing.Point(12, 95)
        Me.grpProducto.Name = "grpProducto"
        Me.grpProducto.Size = New System.Drawing.Size(775, 363)
        Me.grpProducto.TabIndex = 5
        Me.grpProducto.TabStop = False
        Me.grpProducto.Text = "Producto no conforme"
        '
        'tabPricipal
        '
        Me.tabPricipal.Controls.Add(Me.tabProdNoConforme)
        Me.tabPricipal.Controls.Add(Me.tabTratamientoAdoptado)
        Me.tabPricipal.Controls.Add(Me.tabSeguimiento)
        Me.tabPricipal.Location = New System.Drawing.Point(12, 19)
        Me.tabPricipal.Name = "tabPricipal"
        Me.tabPricipal.SelectedIndex = 0
        Me.tabPricipal.Size = New System.Drawing.Size(757, 340)
        Me.tabPricipal.TabIndex = 0
        '
        'tabProdNoConforme
        '
        Me.tabProdNoConforme.Controls.Add(Me.ddlProducto11)
        Me.tabProdNoConforme.Controls.Add(Me.tbxKilo11)
        Me.tabProdNoConforme.Controls.Add(Me.tbxCantidad11)
        Me.tabProdNoConforme.Controls.Add(Me.chkItem11)
        Me.tabProdNoConforme.Controls.Add(Me.ddlProducto10)
        Me.tabProdNoConforme.Controls.Add(Me.tbxKilo10)
        Me.tabProdNoConforme.Controls.Add(Me.tbxCantidad10)
        Me.tabProdNoConforme.Controls.Add(Me.chkItem10)
        Me.tabProdNoConforme.Controls.Add(Me.Label7)
        Me.tabProdNoConforme.Controls.Add(Me.Label6)
        Me.tabProdNoConforme.Controls.Add(Me.ddlProducto9)
        Me.tabProdNoConforme.Controls.Add(Me.ddlProducto8)
        Me.tabProdNoConforme.Controls.Add(Me.ddlProducto7)
        Me.tabProdNoConforme.Controls.Add(Me.ddlProducto6)
        Me.tabProdNoConforme.Controls.Add(Me.ddlProducto5)
        Me.tabProdNoConforme.Controls.Add(Me.ddlProducto4)
        Me.tabProdNoConforme.Controls.Add(Me.ddlProducto3)
        Me.tabProdNoConforme.Controls.Add(Me.ddlProducto2)
        Me.tabProdNoConforme.Controls.Add(Me.ddlProducto1)
        Me.tabProdNoConforme.Controls.Add(Me.Label5)
        Me.tabProdNoConforme.Controls.Add(Me.chkItem1)
        Me.tabProdNoConforme.Controls.Add(Me.tbxKilo1)
        Me.tabProdNoConforme.Controls.Add(Me.chkItem2)
        Me.tabProdNoConforme.Controls.Add(Me.tbxKilo2)
        Me.tabProdNoConforme.Controls.Add(Me.chkItem3)
        Me.tabProdNoConforme.Controls.Add(Me.tbxKilo9)
        Me.tabProdNoConforme.Controls.Add(Me.chkItem4)
        Me.tabProdNoConforme.Controls.Add(Me.tbxKilo8)
        Me.tabProdNoConforme.Controls.Add(Me.chkItem5)
        Me.tabProdNoConforme.Controls.Add(Me.tbxKilo7)
        Me.tabProdNoConforme.Controls.Add(Me.chkItem6)
        Me.tabProdNoConforme.Controls.Add(Me.tbxKilo6)
        Me.tabProdNoConforme.Controls.Add(Me.chkItem7)
        Me.tabProdNoConforme.Controls.Add(Me.tbxKilo5)
        Me.tabProdNoConforme.Controls.Add(Me.chkItem8)
        Me.tabProdNoConforme.Controls.Add(Me.tbxKilo4)
        Me.tabProdNoConforme.Controls.Add(Me.chkItem9)
        Me.tabProdNoConforme.Controls.Add(Me.tbxKilo3)
        Me.tabProdNoConforme.Controls.Add(Me.tbxCantidad3)
        Me.tabProdNoConforme.Controls.Add(Me.Label4)
        Me.tabProdNoConforme.Controls.Add(Me.tbxCantidad4)
        Me.tabProdNoConforme.Controls.Add(Me.tbxCantidad1)
        Me.tabProdNoConforme.Controls.Add(Me.tbxCantidad5)
        Me.tabProdNoConforme.Controls.Add(Me.tbxCantidad2)
        Me.tabProdNoConforme.Controls.Add(Me.tbxCantidad6)
        Me.tabProdNoConforme.Controls.Add(Me.tbxCantidad9)
        Me.tabProdNoConforme.Controls.Add(Me.tbxCantidad7)
        Me.tabProdNoConforme.Controls.Add(Me.tbxCantidad8)
        Me.tabProdNoConforme.Location = New System.Drawing.Point(4, 22)
        Me.tabProdNoConforme.Name = "tabProdNoConforme"
        Me.tabProdNoConforme.Padding = New System.Windows.Forms.Padding(3)
        Me.tabProdNoConforme.Size = New System.Drawing.Size(749, 314)
        Me.tabProdNoConforme.TabIndex = 0
        Me.tabProdNoConforme.Text = "No Conformidades detectadas"
        Me.tabProdNoConforme.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(456, 15)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(50, 13)
        Me.Label7.TabIndex = 127
        Me.Label7.Text = "Producto"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(53, 15)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(63, 13)
        Me.Label6.TabIndex = 126
        Me.Label6.Text = "Descripción"
        '
        'ddlProducto9
        '
        Me.ddlProducto9.DisplayMember = "Producto"
        Me.ddlProducto9.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlProducto9.FormattingEnabled = True
        Me.ddlProducto9.Location = New System.Drawing.Point(320, 238)
        Me.ddlProducto9.Name = "ddlProducto9"
        Me.ddlProducto9.Size = New System.Drawing.Size(427, 21)
        Me.ddlProducto9.TabIndex = 35
        Me.ddlProducto9.ValueMember = "Id"
        '
        'ddlProducto8
        '
        Me.ddlProducto8.DisplayMember = "Producto"
        Me.ddlProducto8.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlProducto8.FormattingEnabled = True
        Me.ddlProducto8.Location = New System.Drawing.Point(320, 211)
        Me.ddlProducto8.Name = "ddlProducto8"
        Me.ddlProducto8.Size = New System.Drawing.Size(427, 21)
        Me.ddlProducto8.TabIndex = 31
        Me.ddlProducto8.ValueMember = "Id"
        '
        'ddlProducto7
        '
        Me.ddlProducto7.DisplayMember = "Producto"
        Me.ddlProducto7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlProducto7.FormattingEnabled = True
        Me.ddlProducto7.Location = New System.Drawing.Point(320, 186)
        Me.ddlProducto7.Name = "ddlProducto7"
        Me.ddlProducto7.Size = New System.Drawing.Size(427, 21)
        Me.ddlProducto7.TabIndex = 28
        Me.ddlProducto7.ValueMember = "Id"
        '
        'ddlProducto6
        '
        Me.ddlProducto6.DisplayMember = "Producto"
        Me.ddlProducto6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlProducto6.FormattingEnabled = True
        Me.ddlProducto6.Location = New System.Drawing.Point(320, 160)
        Me.ddlProducto6.Name = "ddlProducto6"
        Me.ddlProducto6.Size = New System.Drawing.Size(427, 21)
        Me.ddlProducto6.TabIndex = 24
        Me.ddlProducto6.ValueMember = "Id"
        '
        'ddlProducto5
        '
        Me.ddlProducto5.DisplayMember = "Producto"
        Me.ddlProducto5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlProducto5.FormattingEnabled = True
        Me.ddlProducto5.Location = New System.Drawing.Point(320, 134)
        Me.ddlProducto5.Name = "ddlProducto5"
        Me.ddlProducto5.Size = New System.Drawing.Size(427, 21)
        Me.ddlProducto5.TabIndex = 20
        Me.ddlProducto5.ValueMember = "Id"
        '
        'ddlProducto4
        '
        Me.ddlProducto4.DisplayMember = "Producto"
        Me.ddlProducto4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlProducto4.FormattingEnabled = True
        Me.ddlProducto4.Location = New System.Drawing.Point(320, 108)
        Me.ddlProducto4.Name = "ddlProducto4"
        Me.ddlProducto4.Size = New System.Drawing.Size(427, 21)
        Me.ddlProducto4.TabIndex = 16
        Me.ddlProducto4.ValueMember = "Id"
        '
        'ddlProducto3
        '
        Me.ddlProducto3.DisplayMember = "Producto"
        Me.ddlProducto3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlProducto3.FormattingEnabled = True
        Me.ddlProducto3.Location = New System.Drawing.Point(320, 82)
        Me.ddlProducto3.Name = "ddlProducto3"
        Me.ddlProducto3.Size = New System.Drawing.Size(427, 21)
        Me.ddlProducto3.TabIndex = 12
        Me.ddlProducto3.ValueMember = "Id"
        '
        'ddlProducto2
        '
        Me.ddlProducto2.DisplayMember = "Producto"
        Me.ddlProducto2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlProducto2.FormattingEnabled = True
        Me.ddlProducto2.Location = New System.Drawing.Point(320, 56)
        Me.ddlProducto2.Name = "ddlProducto2"
        Me.ddlProducto2.Size = New System.Drawing.Size(427, 21)
        Me.ddlProducto2.TabIndex = 8
        Me.ddlProducto2.ValueMember = "Id"
        '
        'ddlProducto1
        '
        Me.ddlProducto1.DisplayMember = "Producto"
        Me.ddlProducto1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlProducto1.FormattingEnabled = True
        Me.ddlProducto1.Location = New System.Drawing.Point(320, 31)
        Me.ddlProducto1.Name = "ddlProducto1"
        Me.ddlProducto1.Size = New System.Drawing.Size(427, 21)
        Me.ddlProducto1.TabIndex = 4
        Me.ddlProducto1.ValueMember = "Id"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(278, 15)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 13)
        Me.Label5.TabIndex = 116
        Me.Label5.Text = "Kilos"
        '
        'chkItem1
        '
        Me.chkItem1.AutoSize = True
        Me.chkItem1.Location = New System.Drawing.Point(8, 34)
        Me.chkItem1.Name = "chkItem1"
        Me.chkItem1.Size = New System.Drawing.Size(210, 17)
        Me.chkItem1.TabIndex = 1
        Me.chkItem1.Text = "Zonas sin galvanizar (ZSG) por pintura."
        Me.chkItem1.UseVisualStyleBackColor = True
        '
        'tbxKilo1
        '
        Me.tbxKilo1.Location = New System.Drawing.Point(272, 31)
        Me.tbxKilo1.Name = "tbxKilo1"
        Me.tbxKilo1.Size = New System.Drawing.Size(42, 20)
        Me.tbxKilo1.TabIndex = 3
        Me.tbxKilo1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkItem2
        '
        Me.chkItem2.AutoSize = True
        Me.chkItem2.Location = New System.Drawing.Point(8, 59)
        Me.chkItem2.Name = "chkItem2"
        Me.chkItem2.Size = New System.Drawing.Size(173, 17)
        Me.chkItem2.TabIndex = 5
        Me.chkItem2.Text = "ZSG por Etiqueta o pegamento"
        Me.chkItem2.UseVisualStyleBackColor = True
        '
        'tbxKilo2
        '
        Me.tbxKilo2.Location = New System.Drawing.Point(272, 57)
        Me.tbxKilo2.Name = "tbxKilo2"
        Me.tbxKilo2.Size = New System.Drawing.Size(42, 20)
        Me.tbxKilo2.TabIndex = 7
        Me.tbxKilo2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkItem3
        '
        Me.chkItem3.AutoSize = True
        Me.chkItem3.Location = New System.Drawing.Point(8, 85)
        Me.chkItem3.Name = "chkItem3"
        Me.chkItem3.Size = New System.Drawing.Size(162, 17)
        Me.chkItem3.TabIndex = 9
        Me.chkItem3.Text = "ZSG por falta de desengrase"
        Me.chkItem3.UseVisualStyleBackColor = True
        '
        'tbxKilo9
        '
        Me.tbxKilo9.Location = New System.Drawing.Point(272, 239)
        Me.tbxKilo9.Name = "tbxKilo9"
        Me.tbxKilo9.Size = New System.Drawing.Size(42, 20)
        Me.tbxKilo9.TabIndex = 34
        Me.tbxKilo9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkItem4
        '
        Me.chkItem4.AutoSize = True
        Me.chkItem4.Location = New System.Drawing.Point(8, 111)
        Me.chkItem4.Name = "chkItem4"
        Me.chkItem4.Size = New System.Drawing.Size(158, 17)
        Me.chkItem4.TabIndex = 13
        Me.chkItem4.Text = "ZSG por falta  de decapado"
        Me.chkItem4.UseVisualStyleBackColor = True
        '
        'tbxKilo8
        '
        Me.tbxKilo8.Location = New System.Drawing.Point(272, 213)
        Me.tbxKilo8.Name = "tbxKilo8"
        Me.tbxKilo8.Size = New System.Drawing.Size(42, 20)
        Me.tbxKilo8.TabIndex = 30
        Me.tbxKilo8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkItem5
        '
        Me.chkItem5.AutoSize = True
        Me.chkItem5.Location = New System.Drawing.Point(8, 137)
        Me.chkItem5.Name = "chkItem5"
        Me.chkItem5.Size = New System.Drawing.Size(171, 17)
        Me.chkItem5.TabIndex = 17
        Me.chkItem5.Text = "ZSG por falta de perforaciones"
        Me.chkItem5.UseVisualStyleBackColor = True
        '
        'tbxKilo7
        '
        Me.tbxKilo7.Location = New System.Drawing.Point(272, 187)
        Me.tbxKilo7.Name = "tbxKilo7"
        Me.tbxKilo7.Size = New System.Drawing.Size(42, 20)
        Me.tbxKilo7.TabIndex = 27
        Me.tbxKilo7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkItem6
        '
        Me.chkItem6.AutoSize = True
        Me.chkItem6.Location = New System.Drawing.Point(8, 163)
        Me.chkItem6.Name = "chkItem6"
        Me.chkItem6.Size = New System.Drawing.Size(157, 17)
        Me.chkItem6.TabIndex = 21
        Me.chkItem6.Text = "ZSG por error en el colgado"
        Me.chkItem6.UseVisualStyleBackColor = True
        '
        'tbxKilo6
        '
        Me.tbxKilo6.Location = New System.Drawing.Point(272, 161)
        Me.tbxKilo6.Name = "tbxKilo6"
        Me.tbxKilo6.Size = New System.Drawing.Size(42, 20)
        Me.tbxKilo6.TabIndex = 23
        Me.tbxKilo6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkItem7
        '
        Me.chkItem7.AutoSize = True
        Me.chkItem7.Location = New System.Drawing.Point(8, 189)
        Me.chkItem7.Name = "chkItem7"
        Me.chkItem7.Size = New System.Drawing.Size(187, 17)
        Me.chkItem7.TabIndex = 25
        Me.chkItem7.Text = "ERROR EN LA IDENTIFICACIÓN"
        Me.chkItem7.UseVisualStyleBackColor = True
        '
        'tbxKilo5
        '
        Me.tbxKilo5.Location = New System.Drawing.Point(272, 135)
        Me.tbxKilo5.Name = "tbxKilo5"
        Me.tbxKilo5.Size = New System.Drawing.Size(42, 20)
        Me.tbxKilo5.TabIndex = 19
        Me.tbxKilo5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkItem8
        '
        Me.chkItem8.AutoSize = True
        Me.chkItem8.Location = New System.Drawing.Point(8, 215)
        Me.chkItem8.Name = "chkItem8"
        Me.chkItem8.Size = New System.Drawing.Size(168, 17)
        Me.chkItem8.TabIndex = 28
        Me.chkItem8.Text = "EXCESOS DE ZINC (GOTAS)"
        Me.chkItem8.UseVisualStyleBackColor = True
        '
        'tbxKilo4
        '
        Me.tbxKilo4.Location = New System.Drawing.Point(272, 109)
        Me.tbxKilo4.Name = "tbxKilo4"
        Me.tbxKilo4.Size = New System.Drawing.Size(42, 20)
        Me.tbxKilo4.TabIndex = 15
        Me.tbxKilo4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkItem9
        '
        Me.chkItem9.AutoSize = True
        Me.chkItem9.Location = New System.Drawing.Point(8, 242)
        Me.chkItem9.Name = "chkItem9"
        Me.chkItem9.Size = New System.Drawing.Size(119, 17)
        Me.chkItem9.TabIndex = 32
        Me.chkItem9.Text = "DEFORMACIONES"
        Me.chkItem9.UseVisualStyleBackColor = True
        '
        'tbxKilo3
        '
        Me.tbxKilo3.Location = New System.Drawing.Point(272, 83)
        Me.tbxKilo3.Name = "tbxKilo3"
        Me.tbxKilo3.Size = New System.Drawing.Size(42, 20)
        Me.tbxKilo3.TabIndex = 11
        Me.tbxKilo3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbxCantidad3
        '
        Me.tbxCantidad3.Location = New System.Drawing.Point(224, 83)
        Me.tbxCantidad3.Name = "tbxCantidad3"
        Me.tbxCantidad3.Size = New System.Drawing.Size(42, 20)
        Me.tbxCantidad3.TabIndex = 10
        Me.tbxCantidad3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(225, 15)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 13)
        Me.Label4.TabIndex = 106
        Me.Label4.Text = "Unidad"
        '
        'tbxCantidad4
        '
        Me.tbxCantidad4.Location = New System.Drawing.Point(224, 109)
        Me.tbxCantidad4.Name = "tbxCantidad4"
        Me.tbxCantidad4.Size = New System.Drawing.Size(42, 20)
        Me.tbxCantidad4.TabIndex = 14
        Me.tbxCantidad4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbxCantidad1
        '
        Me.tbxCantidad1.Location = New System.Drawing.Point(224, 31)
        Me.tbxCantidad1.Name = "tbxCantidad1"
        Me.tbxCantidad1.Size = New System.Drawing.Size(42, 20)
        Me.tbxCantidad1.TabIndex = 2
        Me.tbxCantidad1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbxCantidad5
        '
        Me.tbxCantidad5.Location = New System.Drawing.Point(224, 135)
        Me.tbxCantidad5.Name = "tbxCantidad5"
        Me.tbxCantidad5.Size = New System.Drawing.Size(42, 20)
        Me.tbxCantidad5.TabIndex = 18
        Me.tbxCantidad5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbxCantidad2
        '
        Me.tbxCantidad2.Location = New System.Drawing.Point(224, 57)
        Me.tbxCantidad2.Name = "tbxCantidad2"
        Me.tbxCantidad2.Size = New System.Drawing.Size(42, 20)
        Me.tbxCantidad2.TabIndex = 6
        Me.tbxCantidad2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbxCantidad6
        '
        Me.tbxCantidad6.Location = New System.Drawing.Point(224, 161)
        Me.tbxCantidad6.Name = "tbxCantidad6"
        Me.tbxCantidad6.Size = New System.Drawing.Size(42, 20)
        Me.tbxCantidad6.TabIndex = 22
        Me.tbxCantidad6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbxCantidad9
        '
        Me.tbxCantidad9.Location = New System.Drawing.Point(224, 239)
        Me.tbxCantidad9.Name = "tbxCantidad9"
        Me.tbxCantidad9.Size = New System.Drawing.Size(42, 20)
        Me.tbxCantidad9.TabIndex = 33
        Me.tbxCantidad9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbxCantidad7
        '
        Me.tbxCantidad7.Location = New System.Drawing.Point(224, 187)
        Me.tbxCantidad7.Name = "tbxCantidad7"
        Me.tbxCantidad7.Size = New System.Drawing.Size(42, 20)
        Me.tbxCantidad7.TabIndex = 26
        Me.tbxCantidad7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbxCantidad8
        '
        Me.tbxCantidad8.Location = New System.Drawing.Point(224, 213)
        Me.tbxCantidad8.Name = "tbxCantidad8"
        Me.tbxCantidad8.Size = New System.Drawing.Size(42, 20)
        Me.tbxCantidad8.TabIndex = 29
        Me.tbxCantidad8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tabTratamientoAdoptado
        '
        Me.tabTratamientoAdoptado.Controls.Add(Me.tbxTratamiento)
        Me.tabTratamientoAdoptado.Controls.Add(Me.chkTratamiento7)
        Me.tabTratamientoAdoptado.Controls.Add(Me.chkTratamiento6)
        Me.tabTratamientoAdoptado.Controls.Add(Me.chkTratamiento5)
        Me.tabTratamientoAdoptado.Controls.Add(Me.chkTratamiento1)
        Me.tabTratamientoAdoptado.Controls.Add(Me.chkTratamiento4)
        Me.tabTratamientoAdoptado.Controls.Add(Me.chkTratamiento2)
        Me.tabTratamientoAdoptado.Controls.Add(Me.chkTratamiento3)
        Me.tabTratamientoAdoptado.Location = New System.Drawing.Point(4, 22)
        Me.tabTratamientoAdoptado.Name = "tabTratamientoAdoptado"
        Me.tabTratamientoAdoptado.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTratamientoAdoptado.Size = New System.Drawing.Size(749, 314)
        Me.tabTratamientoAdoptado.TabIndex = 1
        Me.tabTratamientoAdoptado.Text = "Tratamiento adoptado"
        Me.tabTratamientoAdoptado.UseVisualStyleBackColor = True
        '
        'tbxTratamiento
        '
        Me.tbxTratamiento.Location = New System.Drawing.Point(76, 154)
        Me.tbxTratamiento.MaxLength = 50
        Me.tbxTratamiento.Name = "tbxTratamiento"
        Me.tbxTratamiento.Size = New System.Drawing.Size(474, 20)
        Me.tbxTratamiento.TabIndex = 42
        '
        'chkTratamiento7
        '
        Me.chkTratamiento7.AutoSize = True
        Me.chkTratamiento7.Location = New System.Drawing.Point(6, 156)
        Me.chkTratamiento7.Name = "chkTratamiento7"
        Me.chkTratamiento7.Size = New System.Drawing.Size(57, 17)
        Me.chkTratamiento7.TabIndex = 41
        Me.chkTratamiento7.Text = "OTRO"
        Me.chkTratamiento7.UseVisualStyleBackColor = True
        '
        'chkTratamiento6
        '
        Me.chkTratamiento6.AutoSize = True
        Me.chkTratamiento6.Location = New System.Drawing.Point(6, 133)
        Me.chkTratamiento6.Name = "chkTratamiento6"
        Me.chkTratamiento6.Size = New System.Drawing.Size(180, 17)
        Me.chkTratamiento6.TabIndex = 40
        Me.chkTratamiento6.Text = "REPOSICIÓN DEL PRODUCTO"
        Me.chkTratamiento6.UseVisualStyleBackColor = True
        '
        'chkTratamiento5
        '
        Me.chkTratamiento5.AutoSize = True
        Me.chkTratamiento5.Location = New System.Drawing.Point(7, 110)
        Me.chkTratamiento5.Name = "chkTratamiento5"
        Me.chkTratamiento5.Size = New System.Drawing.Size(426, 17)
        Me.chkTratamiento5.TabIndex = 39
        Me.chkTratamiento5.Text = "RECHAZAR(MATERIAL DEFORMADO EN PROCESO  IMPOSIBLE DE REPARAR)"
        Me.chkTratamiento5.UseVisualStyleBackColor = True
        '
        'chkTratamiento1
        '
        Me.chkTratamiento1.AutoSize = True
        Me.chkTratamiento1.Location = New System.Drawing.Point(8, 6)
        Me.chkTratamiento1.Name = "chkTratamiento1"
        Me.chkTratamiento1.Size = New System.Drawing.Size(102, 17)
        Me.chkTratamiento1.TabIndex = 35
        Me.chkTratamiento1.Text = "RECLASIFICAR"
        Me.chkTratamiento1.UseVisualStyleBackColor = True
        '
        'chkTratamiento4
        '
        Me.chkTratamiento4.AutoSize = True
        Me.chkTratamiento4.Location = New System.Drawing.Point(7, 84)
        Me.chkTratamiento4.Name = "chkTratamiento4"
        Me.chkTratamiento4.Size = New System.Drawing.Size(252, 17)
        Me.chkTratamiento4.TabIndex = 38
        Me.chkTratamiento4.Text = "ACEPTAR CON AUTORIZACIÓN DE CLIENTE"
        Me.chkTratamiento4.UseVisualStyleBackColor = True
        '
        'chkTratamiento2
        '
        Me.chkTratamiento2.AutoSize = True
        Me.chkTratamiento2.Location = New System.Drawing.Point(7, 32)
        Me.chkTratamiento2.Name = "chkTratamiento2"
        Me.chkTratamiento2.Size = New System.Drawing.Size(78, 17)
        Me.chkTratamiento2.TabIndex = 36
        Me.chkTratamiento2.Text = "REPARAR"
        Me.chkTratamiento2.UseVisualStyleBackColor = True
        '
        'chkTratamiento3
        '
        Me.chkTratamiento3.AutoSize = True
        Me.chkTratamiento3.Location = New System.Drawing.Point(7, 58)
        Me.chkTratamiento3.Name = "chkTratamiento3"
        Me.chkTratamiento3.Size = New System.Drawing.Size(100, 17)
        Me.chkTratamiento3.TabIndex = 37
        Me.chkTratamiento3.Text = "REPROCESAR"
        Me.chkTratamiento3.UseVisualStyleBackColor = True
        '
        'tabSeguimiento
        '
        Me.tabSeguimiento.Controls.Add(Me.Label10)
        Me.tabSeguimiento.Controls.Add(Me.tbxObservacion)
        Me.tabSeguimiento.Controls.Add(Me.Label9)
        Me.tabSeguimiento.Controls.Add(Me.dtpFechaResponsable)
        Me.tabSeguimiento.Controls.Add(Me.tbxResponsable)
        Me.tabSeguimiento.Controls.Add(Me.chkSeguimiento1)
        Me.tabSeguimiento.Controls.Add(Me.Label3)
        Me.tabSeguimiento.Controls.Add(Me.chkSeguimiento2)
        Me.tabSeguimiento.Controls.Add(Me.Label2)
        Me.tabSeguimiento.Controls.Add(Me.chkSeguimiento3)
        Me.tabSeguimiento.Location = New System.Drawing.Point(4, 22)
        Me.tabSeguimiento.Name = "tabSeguimiento"
        Me.tabSeguimiento.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSeguimiento.Size = New System.Drawing.Size(749, 314)
        Me.tabSeguimiento.TabIndex = 2
        Me.tabSeguimiento.Text = "Seguimiento del producto"
        Me.tabSeguimiento.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(3, 18)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(98, 13)
        Me.Label10.TabIndex = 111
        Me.Label10.Text = "Producto Conforme"
        '
        'tbxObservacion
        '
        Me.tbxObservacion.Location = New System.Drawing.Point(5, 221)
        Me.tbxObservacion.MaxLength = 100
        Me.tbxObservacion.Multiline = True
        Me.tbxObservacion.Name = "tbxObservacion"
        Me.tbxObservacion.Size = New System.Drawing.Size(737, 41)
        Me.tbxObservacion.TabIndex = 110
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(5, 205)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(67, 13)
        Me.Label9.TabIndex = 109
        Me.Label9.Text = "Observación"
        '
        'dtpFechaResponsable
        '
        Me.dtpFechaResponsable.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFechaResponsable.Location = New System.Drawing.Point(61, 164)
        Me.dtpFechaResponsable.Name = "dtpFechaResponsable"
        Me.dtpFechaResponsable.Size = New System.Drawing.Size(108, 20)
        Me.dtpFechaResponsable.TabIndex = 45
        '
        'tbxResponsable
        '
        Me.tbxResponsable.Location = New System.Drawing.Point(5, 137)
        Me.tbxResponsable.Name = "tbxResponsable"
        Me.tbxResponsable.Size = New System.Drawing.Size(486, 20)
        Me.tbxResponsable.TabIndex = 44
        '
        'chkSeguimiento1
        '
        Me.chkSeguimiento1.AutoSize = True
        Me.chkSeguimiento1.Location = New System.Drawing.Point(6, 44)
        Me.chkSeguimiento1.Name = "chkSeguimiento1"
        Me.chkSeguimiento1.Size = New System.Drawing.Size(36, 17)
        Me.chkSeguimiento1.TabIndex = 41
        Me.chkSeguimiento1.Text = "SI"
        Me.chkSeguimiento1.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 168)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 13)
        Me.Label3.TabIndex = 108
        Me.Label3.Text = "Fecha"
        '
        'chkSeguimiento2
        '
        Me.chkSeguimiento2.AutoSize = True
        Me.chkSeguimiento2.Location = New System.Drawing.Point(6, 67)
        Me.chkSeguimiento2.Name = "chkSeguimiento2"
        Me.chkSeguimiento2.Size = New System.Drawing.Size(42, 17)
        Me.chkSeguimiento2.TabIndex = 42
        Me.chkSeguimiento2.Text = "NO"
        Me.chkSeguimiento2.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(5, 121)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(69, 13)
        Me.Label2.TabIndex = 105
        Me.Label2.Text = "Responsable"
        '
        'chkSeguimiento3
        '
        Me.chkSeguimiento3.AutoSize = True
        Me.chkSeguimiento3.Location = New System.Drawing.Point(6, 90)
        Me.chkSeguimiento3.Name = "chkSeguimiento3"
        Me.chkSeguimiento3.Size = New System.Drawing.Size(163, 17)
        Me.chkSeguimiento3.TabIndex = 43
        Me.chkSeguimiento3.Text = "VOLVER A TRATAMIENTO "
        Me.chkSeguimiento3.UseVisualStyleBackColor = True
        '
        'dtpFecha
        '
        Me.dtpFecha.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpFecha.Location = New System.Drawing.Point(460, 43)
        Me.dtpFecha.Name = "dtpFecha"
        Me.dtpFecha.Size = New System.Drawing.Size(108, 20)
        Me.dtpFecha.TabIndex = 3
        '
        'lblfecha
        '
        Me.lblfecha.AutoSize = True
        Me.lblfecha.Location = New System.Drawing.Point(417, 47)
        Me.lblfecha.Name = "lblfecha"
        Me.lblfecha.Size = New System.Drawing.Size(37, 13)
        Me.lblfecha.TabIndex = 107
        Me.lblfecha.Text = "Fecha"
        '
        'btnCancelar
        '
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.Image = Global.Control_Recepcion.My.Resources.Resources.salir
        Me.btnCancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancelar.Location = New System.Drawing.Point(518, 464)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(91, 36)
        Me.btnCancelar.TabIndex = 48
        Me.btnCancelar.Text = "Cancelar"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'btnGrabar
        '
        Me.btnGrabar.Image = Global.Control_Recepcion.My.Resources.Resources.save_32
        Me.btnGrabar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnGrabar.Location = New System.Drawing.Point(298, 464)
        Me.btnGrabar.Name = "btnGrabar"
        Me.btnGrabar.Size = New System.Drawing.Size(91, 37)
        Me.btnGrabar.TabIndex = 46
        Me.btnGrabar.Text = "Grabar"
        Me.btnGrabar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnGrabar.UseVisualStyleBackColor = True
        '
        'RAZON_SOCIAL
        '
        Me.RAZON_SOCIAL.DataPropertyName = "RAZON_SOCIAL"
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.RAZON_SOCIAL.DefaultCellStyle = DataGridViewCellStyle4
        Me.RAZON_SOCIAL.HeaderText = "RAZON_SOCIAL"
        Me.RAZON_SOCIAL.Name = "RAZON_SOCIAL"
        Me.RAZON_SOCIAL.Visible = False
        '
        'lblProducto
        '
        Me.lblProducto.AutoSize = True
        Me.lblProducto.Location = New System.Drawing.Point(18, 43)
        Me.lblProducto.Name = "lblProducto"
        Me.lblProducto.Size = New System.Drawing.Size(39, 13)
        Me.lblProducto.TabIndex = 104
        Me.lblProducto.Text = "Cliente"
        '
        'tbxN_Programa
        '
        Me.tbxN_Programa.Location = New System.Drawing.Point(86, 14)
        Me.tbxN_Programa.Name = "tbxN_Programa"
        Me.tbxN_Programa.Size = New System.Drawing.Size(65, 20)
        Me.tbxN_Programa.TabIndex = 1
        Me.tbxN_Programa.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(18, 17)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(67, 13)
        Me.Label1.TabIndex = 110
        Me.Label1.Text = "Nº Programa"
        '
        'btnImprimir
        '
        Me.btnImprimir.Image = Global.Control_Recepcion.My.Resources.Resources.print_32
        Me.btnImprimir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnImprimir.Location = New System.Drawing.Point(409, 463)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(91, 38)
        Me.btnImprimir.TabIndex = 47
        Me.btnImprimir.Text = "Impirmir"
        Me.btnImprimir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnImprimir.UseVisualStyleBackColor = True
        '
        'ddlrazonSocial
        '
        Me.ddlrazonSocial.DisplayMember = "RAZON_SOCIAL"
        Me.ddlrazonSocial.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlrazonSocial.FormattingEnabled = True
        Me.ddlrazonSocial.Location = New System.Drawing.Point(86, 40)
        Me.ddlrazonSocial.Name = "ddlrazonSocial"
        Me.ddlrazonSocial.Size = New System.Drawing.Size(250, 21)
        Me.ddlrazonSocial.TabIndex = 2
        Me.ddlrazonSocial.ValueMember = "Id"
        '
        'btnBuscar
        '
        Me.btnBuscar.Location = New System.Drawing.Point(155, 12)
        Me.btnBuscar.Name = "btnBuscar"
        Me.btnBuscar.Size = New System.Drawing.Size(33, 23)
        Me.btnBuscar.TabIndex = 112
        Me.btnBuscar.TabStop = False
        Me.btnBuscar.Text = "..."
        Me.btnBuscar.UseVisualStyleBackColor = True
        '
        'ddlReproceso
        '
        Me.ddlReproceso.DisplayMember = "Descripcion"
        Me.ddlReproceso.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlReproceso.FormattingEnabled = True
        Me.ddlReproceso.Location = New System.Drawing.Point(86, 68)
        Me.ddlReproceso.Name = "ddlReproceso"
        Me.ddlReproceso.Size = New System.Drawing.Size(83, 21)
        Me.ddlReproceso.TabIndex = 4
        Me.ddlReproceso.ValueMember = "Id"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(18, 71)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(59, 13)
        Me.Label8.TabIndex = 113
        Me.Label8.Text = "Reproceso"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'chkItem10
        '
        Me.chkItem10.AutoSize = True
        Me.chkItem10.Location = New System.Drawing.Point(8, 267)
        Me.chkItem10.Name = "chkItem10"
        Me.chkItem10.Size = New System.Drawing.Size(127, 17)
        Me.chkItem10.TabIndex = 128
        Me.chkItem10.Text = "GRUMO O CENIZAS"
        Me.chkItem10.UseVisualStyleBackColor = True
        '
        'ddlProducto10
        '
        Me.ddlProducto10.DisplayMember = "Producto"
        Me.ddlProducto10.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlProducto10.FormattingEnabled = True
        Me.ddlProducto10.Location = New System.Drawing.Point(320, 263)
        Me.ddlProducto10.Name = "ddlProducto10"
        Me.ddlProducto10.Size = New System.Drawing.Size(427, 21)
        Me.ddlProducto10.TabIndex = 131
        Me.ddlProducto10.ValueMember = "Id"
        '
        'tbxKilo10
        '
        Me.tbxKilo10.Location = New System.Drawing.Point(272, 264)
        Me.tbxKilo10.Name = "tbxKilo10"
        Me.tbxKilo10.Size = New System.Drawing.Size(42, 20)
        Me.tbxKilo10.TabIndex = 130
        Me.tbxKilo10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbxCantidad10
        '
        Me.tbxCantidad10.Location = New System.Drawing.Point(224, 264)
        Me.tbxCantidad10.Name = "tbxCantidad10"
        Me.tbxCantidad10.Size = New System.Drawing.Size(42, 20)
        Me.tbxCantidad10.TabIndex = 129
        Me.tbxCantidad10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ddlProducto11
        '
        Me.ddlProducto11.DisplayMember = "Producto"
        Me.ddlProducto11.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ddlProducto11.FormattingEnabled = True
        Me.ddlProducto11.Location = New System.Drawing.Point(320, 286)
        Me.ddlProducto11.Name = "ddlProducto11"
        Me.ddlProducto11.Size = New System.Drawing.Size(427, 21)
        Me.ddlProducto11.TabIndex = 135
        Me.ddlProducto11.ValueMember = "Id"
        '
        'tbxKilo11
        '
        Me.tbxKilo11.Location = New System.Drawing.Point(272, 287)
        Me.tbxKilo11.Name = "tbxKilo11"
        Me.tbxKilo11.Size = New System.Drawing.Size(42, 20)
        Me.tbxKilo11.TabIndex = 134
        Me.tbxKilo11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tbxCantidad11
        '
        Me.tbxCantidad11.Location = New System.Drawing.Point(224, 287)
        Me.tbxCantidad11.Name = "tbxCantidad11"
        Me.tbxCantidad11.Size = New System.Drawing.Size(42, 20)
        Me.tbxCantidad11.TabIndex = 133
        Me.tbxCantidad11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'chkItem11
        '
        Me.chkItem11.AutoSize = True
        Me.chkItem11.Location = New System.Drawing.Point(8, 290)
        Me.chkItem11.Name = "chkItem11"
        Me.chkItem11.Size = New System.Drawing.Size(128, 17)
        Me.chkItem11.TabIndex = 132
        Me.chkItem11.Text = "MATE O MATE FINO"
        Me.chkItem11.UseVisualStyleBackColor = True
        '
        'Frm_Reprocesos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(786, 540)
        Me.Controls.Add(Me.ddlReproceso)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.btnBuscar)
        Me.Controls.Add(Me.dtpFecha)
        Me.Controls.Add(Me.lblfecha)
        Me.Controls.Add(Me.ddlrazonSocial)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.grpProducto)
        Me.Controls.Add(Me.btnCancelar)
        Me.Controls.Add(Me.tbxN_Programa)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.btnGrabar)
        Me.Controls.Add(Me.Status)
        Me.Controls.Add(Me.lblProducto)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_Reprocesos"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Reprocesos"
        Me.Status.ResumeLayout(False)
        Me.Status.PerformLayout()
        Me.grpProducto.ResumeLayout(False)
        Me.tabPricipal.ResumeLayout(False)
        Me.tabProdNoConforme.ResumeLayout(False)
        Me.tabProdNoConforme.PerformLayout()
        Me.tabTratamientoAdoptado.ResumeLayout(False)
        Me.tabTratamientoAdoptado.PerformLayout()
        Me.tabSeguimiento.ResumeLayout(False)
        Me.tabSeguimiento.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Status As System.Windows.Forms.StatusStrip
    Friend WithEvents staLabel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents staProgress As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents grpProducto As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents btnGrabar As System.Windows.Forms.Button
    Friend WithEvents RAZON_SOCIAL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents lblProducto As System.Windows.Forms.Label
    Friend WithEvents lblfecha As System.Windows.Forms.Label
    Friend WithEvents dtpFecha As System.Windows.Forms.DateTimePicker
    Friend WithEvents chkItem1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkItem3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkItem2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkItem6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkItem5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkItem4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkItem9 As System.Windows.Forms.CheckBox
    Friend WithEvents chkItem8 As System.Windows.Forms.CheckBox
    Friend WithEvents chkItem7 As System.Windows.Forms.CheckBox
    Friend WithEvents tbxN_Programa As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbxCantidad1 As System.Windows.Forms.TextBox
    Friend WithEvents tbxCantidad2 As System.Windows.Forms.TextBox
    Friend WithEvents tbxCantidad9 As System.Windows.Forms.TextBox
    Friend WithEvents tbxCantidad8 As System.Windows.Forms.TextBox
    Friend WithEvents tbxCantidad7 As System.Windows.Forms.TextBox
    Friend WithEvents tbxCantidad6 As System.Windows.Forms.TextBox
    Friend WithEvents tbxCantidad5 As System.Windows.Forms.TextBox
    Friend WithEvents tbxCantidad4 As System.Windows.Forms.TextBox
    Friend WithEvents tbxCantidad3 As System.Windows.Forms.TextBox
    Friend WithEvents chkTratamiento5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkTratamiento4 As System.Windows.Forms.CheckBox
    Friend WithEvents chkTratamiento3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkTratamiento2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkTratamiento1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSeguimiento3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSeguimiento2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkSeguimiento1 As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents dtpFechaResponsable As System.Windows.Forms.DateTimePicker
    Friend WithEvents tbxResponsable As System.Windows.Forms.TextBox
    Friend WithEvents btnImprimir As System.Windows.Forms.Button
    Friend WithEvents ddlrazonSocial As System.Windows.Forms.ComboBox
    Friend WithEvents btnBuscar As System.Windows.Forms.Button
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tbxKilo1 As System.Windows.Forms.TextBox
    Friend WithEvents tbxKilo2 As System.Windows.Forms.TextBox
    Friend WithEvents tbxKilo9 As System.Windows.Forms.TextBox
    Friend WithEvents tbxKilo8 As System.Windows.Forms.TextBox
    Friend WithEvents tbxKilo7 As System.Windows.Forms.TextBox
    Friend WithEvents tbxKilo6 As System.Windows.Forms.TextBox
    Friend WithEvents tbxKilo5 As System.Windows.Forms.TextBox
    Friend WithEvents tbxKilo4 As System.Windows.Forms.TextBox
    Friend WithEvents tbxKilo3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents tabPricipal As System.Windows.Forms.TabControl
    Friend WithEvents tabProdNoConforme As System.Windows.Forms.TabPage
    Friend WithEvents tabTratamientoAdoptado As System.Windows.Forms.TabPage
    Friend WithEvents tabSeguimiento As System.Windows.Forms.TabPage
    Friend WithEvents ddlProducto4 As System.Windows.Forms.ComboBox
    Friend WithEvents ddlProducto3 As System.Windows.Forms.ComboBox
    Friend WithEvents ddlProducto2 As System.Windows.Forms.ComboBox
    Friend WithEvents ddlProducto1 As System.Windows.Forms.ComboBox
    Friend WithEvents ddlProducto5 As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ddlProducto9 As System.Windows.Forms.ComboBox
    Friend WithEvents ddlProducto8 As System.Windows.Forms.ComboBox
    Friend WithEvents ddlProducto7 As System.Windows.Forms.ComboBox
    Friend WithEvents ddlProducto6 As System.Windows.Forms.ComboBox
    Friend WithEvents ddlReproceso As System.Windows.Forms.ComboBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents chkTratamiento6 As System.Windows.Forms.CheckBox
    Friend WithEvents chkTratamiento7 As System.Windows.Forms.CheckBox
    Friend WithEvents tbxTratamiento As System.Windows.Forms.TextBox
    Friend WithEvents tbxObservacion As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents chkItem10 As System.Windows.Forms.CheckBox
    Friend WithEvents ddlProducto10 As System.Windows.Forms.ComboBox
    Friend WithEvents tbxKilo10 As System.Windows.Forms.TextBox
    Friend WithEvents tbxCantidad10 As System.Windows.Forms.TextBox
    Friend WithEvents ddlProducto11 As System.Windows.Forms.ComboBox
    Friend WithEvents tbxKilo11 As System.Windows.Forms.TextBox
    Friend WithEvents tbxCantidad11 As System.Windows.Forms.TextBox
    Friend WithEvents chkItem11 As System.Windows.Forms.CheckBox
End Class
