<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm_GenerarInformeProduccion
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.grpDetalle = New System.Windows.Forms.GroupBox
        Me.dtgPrincipal = New DevComponents.DotNetBar.Controls.DataGridViewX
        Me.btnCancelar = New System.Windows.Forms.Button
        Me.RAZON_SOCIAL = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.grpEncabezado = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RadioButton3 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.grpNumeroPrograma = New System.Windows.Forms.GroupBox
        Me.tbxnumeroProgramaHasta = New DevComponents.Editors.IntegerInput
        Me.tbxNumeroProgramaDesde = New DevComponents.Editors.IntegerInput
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.grpProcliente = New System.Windows.Forms.GroupBox
        Me.txtNombreCliente = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.Label1 = New System.Windows.Forms.Label
        Me.tbxPorCliente = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.grpFecPrograma = New System.Windows.Forms.GroupBox
        Me.tbxFechaRecepcionHasta = New DevComponents.Editors.DateTimeAdv.DateTimeInput
        Me.tbxFechaRecepcionDesde = New DevComponents.Editors.DateTimeAdv.DateTimeInput
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.btnLimpiar = New System.Windows.Forms.Button
        Me.btnBusqueda = New System.Windows.Forms.Button
        Me.btnImprimir = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.grpDetalle.SuspendLayout()
        CType(Me.dtgPrincipal, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpEncabezado.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.grpNumeroPrograma.SuspendLayout()
        CType(Me.tbxnumeroProgramaHasta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxNumeroProgramaDesde, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grpProcliente.SuspendLayout()
        Me.grpFecPrograma.SuspendLayout()
        CType(Me.tbxFechaRecepcionHasta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tbxFechaRecepcionDesde, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'grpDetalle
        '
        Me.grpDetalle.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpDetalle.Controls.Add(Me.dtgPrincipal)
        Me.grpDetalle.Location = New System.Drawing.Point(12, 132)
        Me.grpDetalle.Name = "grpDetalle"
        Me.grpDetalle.Size = New System.Drawing.Size(1006, 319)
        Me.grpDetalle.TabIndex = 1
        Me.grpDetalle.TabStop = False
        Me.grpDetalle.Text = "Resultado"
        '
        'dtgPrincipal
        '
        Me.dtgPrincipal.AllowUserToAddRows = False
        Me.dtgPrincipal.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dtgPrincipal.BackgroundColor = System.Drawing.Color.White
        Me.dtgPrincipal.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.dtgPrincipal.DefaultCellStyle = DataGridViewCellStyle1
        Me.dtgPrincipal.GridColor = System.Drawing.Color.FromArgb(CType(CType(208, Byte), Integer), CType(CType(215, Byte), Integer), CType(CType(229, Byte), Integer))
        Me.dtgPrincipal.HighlightSelectedColumnHeaders = False
        Me.dtgPrincipal.Location = New System.Drawing.Point(6, 19)
        Me.dtgPrincipal.Name = "dtgPrincipal"
        Me.dtgPrincipal.Size = New System.Drawing.Size(990, 294)
        Me.dtgPrincipal.TabIndex = 2
        '
        'btnCancelar
        '
        Me.btnCancelar.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnCancelar.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancelar.Image = My.Resources.Resources.salir
        Me.btnCancelar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnCancelar.Location = New System.Drawing.Point(691, 457)
        Me.btnCancelar.Name = "btnCancelar"
        Me.btnCancelar.Size = New System.Drawing.Size(83, 39)
        Me.btnCancelar.TabIndex = 5
        Me.btnCancelar.Text = "Cerrar"
        Me.btnCancelar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnCancelar.UseVisualStyleBackColor = True
        '
        'RAZON_SOCIAL
        '
        Me.RAZON_SOCIAL.DataPropertyName = "RAZON_SOCIAL"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.RAZON_SOCIAL.DefaultCellStyle = DataGridViewCellStyle2
        Me.RAZON_SOCIAL.HeaderText = "RAZON_SOCIAL"
        Me.RAZON_SOCIAL.Name = "RAZON_SOCIAL"
        Me.RAZON_SOCIAL.Visible = False
        '
        'grpEncabezado
        '
        Me.grpEncabezado.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grpEncabezado.Controls.Add(Me.CheckBox1)
        Me.grpEncabezado.Controls.Add(Me.GroupBox1)
        Me.grpEncabezado.Controls.Add(Me.grpNumeroPrograma)
        Me.grpEncabezado.Controls.Add(Me.grpProcliente)
        Me.grpEncabezado.Controls.Add(Me.grpFecPrograma)
        Me.grpEncabezado.Location = New System.Drawing.Point(12, 11)
        Me.grpEncabezado.Name = "grpEncabezado"
        Me.grpEncabezado.Size = New System.Drawing.Size(1006, 115)
        Me.grpEncabezado.TabIndex = 0
        Me.grpEncabezado.TabStop = False
        Me.grpEncabezado.Text = "Búsqueda"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton3)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Location = New System.Drawing.Point(682, 23)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(176, 80)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Estado"
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(25, 54)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(55, 17)
        Me.RadioButton3.TabIndex = 2
        Me.RadioButton3.Text = "Todos"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(25, 35)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(133, 17)
        Me.RadioButton2.TabIndex = 1
        Me.RadioButton2.Text = "Sin Material Terminado"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(25, 17)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(137, 17)
        Me.RadioButton1.TabIndex = 0
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "Con Material Terminado"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'grpNumeroPrograma
        '
        Me.grpNumeroPrograma.Controls.Add(Me.tbxnumeroProgramaHasta)
        Me.grpNumeroPrograma.Controls.Add(Me.tbxNumeroProgramaDesde)
        Me.grpNumeroPrograma.Controls.Add(Me.Label3)
        Me.grpNumeroPrograma.Controls.Add(Me.Label4)
        Me.grpNumeroPrograma.Location = New System.Drawing.Point(495, 23)
        Me.grpNumeroPrograma.Name = "grpNumeroPrograma"
        Me.grpNumeroPrograma.Size = New System.Drawing.Size(181, 80)
        Me.grpNumeroPrograma.TabIndex = 2
        Me.grpNumeroPrograma.TabStop = False
        Me.grpNumeroPrograma.Text = "Nro. Programa"
        '
        'tbxnumeroProgramaHasta
        '
        '
        '
        '
        Me.tbxnumeroProgramaHasta.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.tbxnumeroProgramaHasta.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tbxnumeroProgramaHasta.ButtonCustom.Image = My.Resources.Resources.Search
        Me.tbxnumeroProgramaHasta.ButtonCustom.Visible = True
        '
        '
        '
        Me.tbxnumeroProgramaHasta.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.tbxnumeroProgramaHasta.Location = New System.Drawing.Point(59, 49)
        Me.tbxnumeroProgramaHasta.Name = "tbxnumeroProgramaHasta"
        Me.tbxnumeroProgramaHasta.Size = New System.Drawing.Size(101, 20)
        Me.tbxnumeroProgramaHasta.TabIndex = 3
        '
        'tbxNumeroProgramaDesde
        '
        '
        '
        '
        Me.tbxNumeroProgramaDesde.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.tbxNumeroProgramaDesde.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tbxNumeroProgramaDesde.ButtonCustom.Image = My.Resources.Resources.Search
        Me.tbxNumeroProgramaDesde.ButtonCustom.Visible = True
        '
        '
        '
        Me.tbxNumeroProgramaDesde.ButtonFreeText.Shortcut = DevComponents.DotNetBar.eShortcut.F2
        Me.tbxNumeroProgramaDesde.Location = New System.Drawing.Point(59, 23)
        Me.tbxNumeroProgramaDesde.Name = "tbxNumeroProgramaDesde"
        Me.tbxNumeroProgramaDesde.Size = New System.Drawing.Size(101, 20)
        Me.tbxNumeroProgramaDesde.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 54)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(35, 13)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Hasta"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 27)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(38, 13)
        Me.Label4.TabIndex = 0
        Me.Label4.Text = "Desde"
        '
        'grpProcliente
        '
        Me.grpProcliente.Controls.Add(Me.txtNombreCliente)
        Me.grpProcliente.Controls.Add(Me.Label1)
        Me.grpProcliente.Controls.Add(Me.tbxPorCliente)
        Me.grpProcliente.Location = New System.Drawing.Point(17, 23)
        Me.grpProcliente.Name = "grpProcliente"
        Me.grpProcliente.Size = New System.Drawing.Size(306, 80)
        Me.grpProcliente.TabIndex = 0
        Me.grpProcliente.TabStop = False
        Me.grpProcliente.Text = "Cliente"
        '
        'txtNombreCliente
        '
        '
        '
        '
        Me.txtNombreCliente.Border.Class = "TextBoxBorder"
        Me.txtNombreCliente.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.txtNombreCliente.Enabled = False
        Me.txtNombreCliente.Location = New System.Drawing.Point(43, 49)
        Me.txtNombreCliente.Name = "txtNombreCliente"
        Me.txtNombreCliente.Size = New System.Drawing.Size(257, 20)
        Me.txtNombreCliente.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(24, 13)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Rut"
        '
        'tbxPorCliente
        '
        '
        '
        '
        Me.tbxPorCliente.Border.Class = "TextBoxBorder"
        Me.tbxPorCliente.Border.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tbxPorCliente.ButtonCustom.Image = My.Resources.Resources.Search
        Me.tbxPorCliente.ButtonCustom.Visible = True
        Me.tbxPorCliente.Location = New System.Drawing.Point(43, 21)
        Me.tbxPorCliente.Name = "tbxPorCliente"
        Me.tbxPorCliente.Size = New System.Drawing.Size(125, 22)
        Me.tbxPorCliente.TabIndex = 0
        Me.tbxPorCliente.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'grpFecPrograma
        '
        Me.grpFecPrograma.Controls.Add(Me.tbxFechaRecepcionHasta)
        Me.grpFecPrograma.Controls.Add(Me.tbxFechaRecepcionDesde)
        Me.grpFecPrograma.Controls.Add(Me.Label8)
        Me.grpFecPrograma.Controls.Add(Me.Label9)
        Me.grpFecPrograma.Location = New System.Drawing.Point(329, 23)
        Me.grpFecPrograma.Name = "grpFecPrograma"
        Me.grpFecPrograma.Size = New System.Drawing.Size(160, 80)
        Me.grpFecPrograma.TabIndex = 1
        Me.grpFecPrograma.TabStop = False
        Me.grpFecPrograma.Text = "Fecha Recepción"
        '
        'tbxFechaRecepcionHasta
        '
        '
        '
        '
        Me.tbxFechaRecepcionHasta.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.tbxFechaRecepcionHasta.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tbxFechaRecepcionHasta.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.tbxFechaRecepcionHasta.ButtonDropDown.Visible = True
        Me.tbxFechaRecepcionHasta.IsPopupCalendarOpen = False
        Me.tbxFechaRecepcionHasta.Location = New System.Drawing.Point(58, 49)
        '
        '
        '
        Me.tbxFechaRecepcionHasta.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.tbxFechaRecepcionHasta.MonthCalendar.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.tbxFechaRecepcionHasta.MonthCalendar.BackgroundStyle.Class = ""
        Me.tbxFechaRecepcionHasta.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tbxFechaRecepcionHasta.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.tbxFechaRecepcionHasta.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.tbxFechaRecepcionHasta.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.tbxFechaRecepcionHasta.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.tbxFechaRecepcionHasta.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.tbxFechaRecepcionHasta.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.tbxFechaRecepcionHasta.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.tbxFechaRecepcionHasta.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.tbxFechaRecepcionHasta.MonthCalendar.CommandsBackgroundStyle.Class = ""
        Me.tbxFechaRecepcionHasta.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tbxFechaRecepcionHasta.MonthCalendar.DisplayMonth = New Date(2012, 1, 1, 0, 0, 0, 0)
        Me.tbxFechaRecepcionHasta.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.tbxFechaRecepcionHasta.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.tbxFechaRecepcionHasta.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.tbxFechaRecepcionHasta.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.tbxFechaRecepcionHasta.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.tbxFechaRecepcionHasta.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.tbxFechaRecepcionHasta.MonthCalendar.NavigationBackgroundStyle.Class = ""
        Me.tbxFechaRecepcionHasta.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tbxFechaRecepcionHasta.MonthCalendar.TodayButtonVisible = True
        Me.tbxFechaRecepcionHasta.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.tbxFechaRecepcionHasta.Name = "tbxFechaRecepcionHasta"
        Me.tbxFechaRecepcionHasta.Size = New System.Drawing.Size(82, 20)
        Me.tbxFechaRecepcionHasta.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.tbxFechaRecepcionHasta.TabIndex = 3
        '
        'tbxFechaRecepcionDesde
        '
        '
        '
        '
        Me.tbxFechaRecepcionDesde.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.tbxFechaRecepcionDesde.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tbxFechaRecepcionDesde.ButtonDropDown.Shortcut = DevComponents.DotNetBar.eShortcut.AltDown
        Me.tbxFechaRecepcionDesde.ButtonDropDown.Visible = True
        Me.tbxFechaRecepcionDesde.IsPopupCalendarOpen = False
        Me.tbxFechaRecepcionDesde.Location = New System.Drawing.Point(58, 23)
        '
        '
        '
        Me.tbxFechaRecepcionDesde.MonthCalendar.AnnuallyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.tbxFechaRecepcionDesde.MonthCalendar.BackgroundStyle.BackColor = System.Drawing.SystemColors.Window
        Me.tbxFechaRecepcionDesde.MonthCalendar.BackgroundStyle.Class = ""
        Me.tbxFechaRecepcionDesde.MonthCalendar.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tbxFechaRecepcionDesde.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.tbxFechaRecepcionDesde.MonthCalendar.ClearButtonVisible = True
        '
        '
        '
        Me.tbxFechaRecepcionDesde.MonthCalendar.CommandsBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground2
        Me.tbxFechaRecepcionDesde.MonthCalendar.CommandsBackgroundStyle.BackColorGradientAngle = 90
        Me.tbxFechaRecepcionDesde.MonthCalendar.CommandsBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarBackground
        Me.tbxFechaRecepcionDesde.MonthCalendar.CommandsBackgroundStyle.BorderTop = DevComponents.DotNetBar.eStyleBorderType.Solid
        Me.tbxFechaRecepcionDesde.MonthCalendar.CommandsBackgroundStyle.BorderTopColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.BarDockedBorder
        Me.tbxFechaRecepcionDesde.MonthCalendar.CommandsBackgroundStyle.BorderTopWidth = 1
        Me.tbxFechaRecepcionDesde.MonthCalendar.CommandsBackgroundStyle.Class = ""
        Me.tbxFechaRecepcionDesde.MonthCalendar.CommandsBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tbxFechaRecepcionDesde.MonthCalendar.DisplayMonth = New Date(2012, 1, 1, 0, 0, 0, 0)
        Me.tbxFechaRecepcionDesde.MonthCalendar.FirstDayOfWeek = System.DayOfWeek.Monday
        Me.tbxFechaRecepcionDesde.MonthCalendar.MarkedDates = New Date(-1) {}
        Me.tbxFechaRecepcionDesde.MonthCalendar.MonthlyMarkedDates = New Date(-1) {}
        '
        '
        '
        Me.tbxFechaRecepcionDesde.MonthCalendar.NavigationBackgroundStyle.BackColor2SchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground2
        Me.tbxFechaRecepcionDesde.MonthCalendar.NavigationBackgroundStyle.BackColorGradientAngle = 90
        Me.tbxFechaRecepcionDesde.MonthCalendar.NavigationBackgroundStyle.BackColorSchemePart = DevComponents.DotNetBar.eColorSchemePart.PanelBackground
        Me.tbxFechaRecepcionDesde.MonthCalendar.NavigationBackgroundStyle.Class = ""
        Me.tbxFechaRecepcionDesde.MonthCalendar.NavigationBackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.tbxFechaRecepcionDesde.MonthCalendar.TodayButtonVisible = True
        Me.tbxFechaRecepcionDesde.MonthCalendar.WeeklyMarkedDays = New System.DayOfWeek(-1) {}
        Me.tbxFechaRecepcionDesde.Name = "tbxFechaRecepcionDesde"
        Me.tbxFechaRecepcionDesde.Size = New System.Drawing.Size(82, 20)
        Me.tbxFechaRecepcionDesde.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.tbxFechaRecepcionDesde.TabIndex = 1
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(13, 54)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(35, 13)
        Me.Label8.TabIndex = 2
        Me.Label8.Text = "Hasta"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(13, 28)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 13)
        Me.Label9.TabIndex = 0
        Me.Label9.Text = "Desde"
        '
        'btnLimpiar
        '
        Me.btnLimpiar.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnLimpiar.Image = My.Resources.Resources.Limpiar
        Me.btnLimpiar.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnLimpiar.Location = New System.Drawing.Point(588, 458)
        Me.btnLimpiar.Name = "btnLimpiar"
        Me.btnLimpiar.Size = New System.Drawing.Size(97, 38)
        Me.btnLimpiar.TabIndex = 4
        Me.btnLimpiar.Text = "Limpiar"
        Me.btnLimpiar.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnLimpiar.UseVisualStyleBackColor = True
        '
        'btnBusqueda
        '
        Me.btnBusqueda.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnBusqueda.Image = My.Resources.Resources.Buscar
        Me.btnBusqueda.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnBusqueda.Location = New System.Drawing.Point(391, 457)
        Me.btnBusqueda.Name = "btnBusqueda"
        Me.btnBusqueda.Size = New System.Drawing.Size(88, 39)
        Me.btnBusqueda.TabIndex = 2
        Me.btnBusqueda.Text = "Buscar"
        Me.btnBusqueda.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnBusqueda.UseVisualStyleBackColor = True
        '
        'btnImprimir
        '
        Me.btnImprimir.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.btnImprimir.Image = My.Resources.Resources.print_32
        Me.btnImprimir.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnImprimir.Location = New System.Drawing.Point(485, 458)
        Me.btnImprimir.Name = "btnImprimir"
        Me.btnImprimir.Size = New System.Drawing.Size(97, 38)
        Me.btnImprimir.TabIndex = 3
        Me.btnImprimir.Text = "Imprimir"
        Me.btnImprimir.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnImprimir.UseVisualStyleBackColor = True
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(871, 58)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(128, 17)
        Me.CheckBox1.TabIndex = 4
        Me.CheckBox1.Text = "Con Detalle de Guías"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'Frm_GenerarInformeProduccion
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1030, 508)
        Me.Controls.Add(Me.btnImprimir)
        Me.Controls.Add(Me.btnLimpiar)
        Me.Controls.Add(Me.btnBusqueda)
        Me.Controls.Add(Me.grpEncabezado)
        Me.Controls.Add(Me.grpDetalle)
        Me.Controls.Add(Me.btnCancelar)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Frm_GenerarInformeProduccion"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Informe de Producción"
        Me.grpDetalle.ResumeLayout(False)
        CType(Me.dtgPrincipal, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpEncabezado.ResumeLayout(False)
        Me.grpEncabezado.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.grpNumeroPrograma.ResumeLayout(False)
        Me.grpNumeroPrograma.PerformLayout()
        CType(Me.tbxnumeroProgramaHasta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxNumeroProgramaDesde, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grpProcliente.ResumeLayout(False)
        Me.grpProcliente.PerformLayout()
        Me.grpFecPrograma.ResumeLayout(False)
        Me.grpFecPrograma.PerformLayout()
        CType(Me.tbxFechaRecepcionHasta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tbxFechaRecepcionDesde, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpDetalle As System.Windows.Forms.GroupBox
    Friend WithEvents btnCancelar As System.Windows.Forms.Button
    Friend WithEvents RAZON_SOCIAL As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents grpEncabezado As System.Windows.Forms.GroupBox
    Friend WithEvents btnLimpiar As System.Windows.Forms.Button
    Friend WithEvents btnBusqueda As System.Windows.Forms.Button
    Friend WithEvents grpFecPrograma As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents grpProcliente As System.Windows.Forms.GroupBox
    Friend WithEvents btnImprimir As System.Windows.Forms.Button
    Friend WithEvents grpNumeroPrograma As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents tbxPorCliente As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tbxnumeroProgramaHasta As DevComponents.Editors.IntegerInput
    Friend WithEvents tbxNumeroProgramaDesde As DevComponents.Editors.IntegerInput
    Friend WithEvents txtNombreCliente As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents tbxFechaRecepcionHasta As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents tbxFechaRecepcionDesde As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents dtgPrincipal As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
End Class
