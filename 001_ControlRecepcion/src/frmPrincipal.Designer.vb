<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmPrincipal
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
        Me.mnsPrincipal = New System.Windows.Forms.MenuStrip()
        Me.mnuArchivo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuUsuarios = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuParametros = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRegistroEmpresa = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuAcercaDe = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuSalir = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMaestro = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRegion = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCiudad = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuComuna = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCobrador = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCondPago = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCondVenta = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuVendedor = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuClientes = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuProductos = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuMantencion = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuTurno = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuViga = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuRecepcion = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuIngresoGuia = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuConsultaGuia = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuOrdenTrabajo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuConsultaOT = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuFacturacion = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuListadoRecepcion = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuListadoPrograma = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuPrograma = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuIngresoPrograma = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCorregirPrograma = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuConsultaPrograma = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuProgramaColgado = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuProduccion = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuIngresoColgado = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuCorreccionColgado = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuInformeDetallado = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuIngresoDescolgado = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuControlProduccion = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuInformeProduccion = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuInformeControlProduccion = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuInformeProduccionCliente = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuProcColgado = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuProcDescolgado = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuProcGuiaMasivo = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuProcGuiaDetalle = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuInformeProcColgado = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuInformeProcDescolgado = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuInformeGenerarProc = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuControlCalidad = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuIngresoControlCalidad = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuReproceso = New System.Windows.Forms.ToolStripMenuItem()
        Me.mnuInformeControlCalidad = New System.Windows.Forms.ToolStripMenuItem()
        Me.stsPrincipal = New System.Windows.Forms.StatusStrip()
        Me.staUsuario = New System.Windows.Forms.ToolStripStatusLabel()
        Me.mnsPrincipal.SuspendLayout()
        Me.stsPrincipal.SuspendLayout()
        Me.SuspendLayout()
        '
        'mnsPrincipal
        '
        Me.mnsPrincipal.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuArchivo, Me.mnuMaestro, Me.mnuMantencion, Me.mnuRecepcion, Me.mnuPrograma, Me.mnuProduccion, Me.mnuControlCalidad})
        Me.mnsPrincipal.Location = New System.Drawing.Point(0, 0)
        Me.mnsPrincipal.Name = "mnsPrincipal"
        Me.mnsPrincipal.Size = New System.Drawing.Size(784, 24)
        Me.mnsPrincipal.TabIndex = 0
        '
        'mnuArchivo
        '
        Me.mnuArchivo.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuUsuarios, Me.mnuParametros, Me.mnuRegistroEmpresa, Me.mnuAcercaDe, Me.mnuSalir})
        Me.mnuArchivo.Name = "mnuArchivo"
        Me.mnuArchivo.Text = "&Archivo"
        '
        'mnuUsuarios
        '
        Me.mnuUsuarios.Name = "mnuUsuarios"
        Me.mnuUsuarios.Text = "Usuarios"
        '
        'mnuParametros
        '
        Me.mnuParametros.Name = "mnuParametros"
        Me.mnuParametros.Text = "Parámetros"
        '
        'mnuRegistroEmpresa
        '
        Me.mnuRegistroEmpresa.Name = "mnuRegistroEmpresa"
        Me.mnuRegistroEmpresa.Text = "Registro de empresa"
        '
        'mnuAcercaDe
        '
        Me.mnuAcercaDe.Name = "mnuAcercaDe"
        Me.mnuAcercaDe.Text = "Acerca de"
        '
        'mnuSalir
        '
        Me.mnuSalir.Name = "mnuSalir"
        Me.mnuSalir.Text = "Salir"
        '
        'mnuMaestro
        '
        Me.mnuMaestro.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuRegion, Me.mnuCiudad, Me.mnuComuna, Me.mnuCobrador, Me.mnuCondPago, Me.mnuCondVenta, Me.mnuVendedor, Me.mnuClientes, Me.mnuProductos})
        Me.mnuMaestro.Name = "mnuMaestro"
        Me.mnuMaestro.Text = "&Maestro"
        '
        'mnuRegion
        '
        Me.mnuRegion.Name = "mnuRegion"
        Me.mnuRegion.Text = "Regiones"
        '
        'mnuCiudad
        '
        Me.mnuCiudad.Name = "mnuCiudad"
        Me.mnuCiudad.Text = "Ciudades"
        '
        'mnuComuna
        '
        Me.mnuComuna.Name = "mnuComuna"
        Me.mnuComuna.Text = "Comunas"
        '
        'mnuCobrador
        '
        Me.mnuCobrador.Name = "mnuCobrador"
        Me.mnuCobrador.Text = "Cobradores"
        '
        'mnuCondPago
        '
        Me.mnuCondPago.Name = "mnuCondPago"
        Me.mnuCondPago.Text = "Condiciones de pago"
        '
        'mnuCondVenta
        '
        Me.mnuCondVenta.Name = "mnuCondVenta"
        Me.mnuCondVenta.Text = "Condiciones de venta"
        '
        'mnuVendedor
        '
        Me.mnuVendedor.Name = "mnuVendedor"
        Me.mnuVendedor.Text = "Vendedores"
        '
        'mnuClientes
        '
        Me.mnuClientes.Name = "mnuClientes"
        Me.mnuClientes.Text = "Clientes"
        '
        'mnuProductos
        '
        Me.mnuProductos.Name = "mnuProductos"
        Me.mnuProductos.Text = "Productos"
        '
        'mnuMantencion
        '
        Me.mnuMantencion.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuTurno, Me.mnuViga})
        Me.mnuMantencion.Name = "mnuMantencion"
        Me.mnuMantencion.Text = "Mant&ención"
        '
        'mnuTurno
        '
        Me.mnuTurno.Name = "mnuTurno"
        Me.mnuTurno.Text = "Turnos"
        '
        'mnuViga
        '
        Me.mnuViga.Name = "mnuViga"
        Me.mnuViga.Text = "Vigas"
        '
        'mnuRecepcion
        '
        Me.mnuRecepcion.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuIngresoGuia, Me.mnuConsultaGuia, Me.mnuOrdenTrabajo, Me.mnuConsultaOT, Me.mnuFacturacion, Me.mnuListadoRecepcion, Me.mnuListadoPrograma})
        Me.mnuRecepcion.Name = "mnuRecepcion"
        Me.mnuRecepcion.Text = "&Recepción"
        '
        'mnuIngresoGuia
        '
        Me.mnuIngresoGuia.Name = "mnuIngresoGuia"
        Me.mnuIngresoGuia.Text = "Guía de recepción"
        '
        'mnuConsultaGuia
        '
        Me.mnuConsultaGuia.Name = "mnuConsultaGuia"
        Me.mnuConsultaGuia.Text = "Consulta de guías"
        '
        'mnuOrdenTrabajo
        '
        Me.mnuOrdenTrabajo.Name = "mnuOrdenTrabajo"
        Me.mnuOrdenTrabajo.Text = "Orden de trabajo"
        '
        'mnuConsultaOT
        '
        Me.mnuConsultaOT.Name = "mnuConsultaOT"
        Me.mnuConsultaOT.Text = "Consulta de órdenes de trabajo"
        '
        'mnuFacturacion
        '
        Me.mnuFacturacion.Name = "mnuFacturacion"
        Me.mnuFacturacion.Text = "Facturación"
        '
        'mnuListadoRecepcion
        '
        Me.mnuListadoRecepcion.Name = "mnuListadoRecepcion"
        Me.mnuListadoRecepcion.Text = "Listado de control de recepción"
        '
        'mnuListadoPrograma
        '
        Me.mnuListadoPrograma.Name = "mnuListadoPrograma"
        Me.mnuListadoPrograma.Text = "Listado de control de programas"
        '
        'mnuPrograma
        '
        Me.mnuPrograma.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuIngresoPrograma, Me.mnuCorregirPrograma, Me.mnuConsultaPrograma, Me.mnuProgramaColgado})
        Me.mnuPrograma.Name = "mnuPrograma"
        Me.mnuPrograma.Text = "&Programa"
        '
        'mnuIngresoPrograma
        '
        Me.mnuIngresoPrograma.Name = "mnuIngresoPrograma"
        Me.mnuIngresoPrograma.Text = "Ingreso de programa"
        '
        'mnuCorregirPrograma
        '
        Me.mnuCorregirPrograma.Name = "mnuCorregirPrograma"
        Me.mnuCorregirPrograma.Text = "Corregir programa"
        '
        'mnuConsultaPrograma
        '
        Me.mnuConsultaPrograma.Name = "mnuConsultaPrograma"
        Me.mnuConsultaPrograma.Text = "Consulta de programa"
        '
        'mnuProgramaColgado
        '
        Me.mnuProgramaColgado.Name = "mnuProgramaColgado"
        Me.mnuProgramaColgado.Text = "Informe programado y colgado"
        '
        'mnuProduccion
        '
        Me.mnuProduccion.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuIngresoColgado, Me.mnuCorreccionColgado, Me.mnuInformeDetallado, Me.mnuIngresoDescolgado, Me.mnuControlProduccion, Me.mnuInformeProduccion, Me.mnuInformeControlProduccion, Me.mnuInformeProduccionCliente, Me.mnuProcColgado, Me.mnuProcDescolgado, Me.mnuProcGuiaMasivo, Me.mnuProcGuiaDetalle, Me.mnuInformeProcColgado, Me.mnuInformeProcDescolgado, Me.mnuInformeGenerarProc})
        Me.mnuProduccion.Name = "mnuProduccion"
        Me.mnuProduccion.Text = "Pro&ducción"
        '
        'mnuIngresoColgado
        '
        Me.mnuIngresoColgado.Name = "mnuIngresoColgado"
        Me.mnuIngresoColgado.Text = "Ingreso colgado"
        '
        'mnuCorreccionColgado
        '
        Me.mnuCorreccionColgado.Name = "mnuCorreccionColgado"
        Me.mnuCorreccionColgado.Text = "Corrección colgado"
        '
        'mnuInformeDetallado
        '
        Me.mnuInformeDetallado.Name = "mnuInformeDetallado"
        Me.mnuInformeDetallado.Text = "Informe detalle colgado"
        '
        'mnuIngresoDescolgado
        '
        Me.mnuIngresoDescolgado.Name = "mnuIngresoDescolgado"
        Me.mnuIngresoDescolgado.Text = "Ingreso descolgado"
        '
        'mnuControlProduccion
        '
        Me.mnuControlProduccion.Name = "mnuControlProduccion"
        Me.mnuControlProduccion.Text = "Control de producción"
        '
        'mnuInformeProduccion
        '
        Me.mnuInformeProduccion.Name = "mnuInformeProduccion"
        Me.mnuInformeProduccion.Text = "Informe de producción"
        '
        'mnuInformeControlProduccion
        '
        Me.mnuInformeControlProduccion.Name = "mnuInformeControlProduccion"
        Me.mnuInformeControlProduccion.Text = "Informe de producción por cliente y programa"
        '
        'mnuInformeProduccionCliente
        '
        Me.mnuInformeProduccionCliente.Name = "mnuInformeProduccionCliente"
        Me.mnuInformeProduccionCliente.Text = "Informe de producción por cliente"
        '
        'mnuProcColgado
        '
        Me.mnuProcColgado.Name = "mnuProcColgado"
        Me.mnuProcColgado.Text = "Proceso auxiliar: colgado"
        '
        'mnuProcDescolgado
        '
        Me.mnuProcDescolgado.Name = "mnuProcDescolgado"
        Me.mnuProcDescolgado.Text = "Proceso auxiliar: descolgado"
        '
        'mnuProcGuiaMasivo
        '
        Me.mnuProcGuiaMasivo.Name = "mnuProcGuiaMasivo"
        Me.mnuProcGuiaMasivo.Text = "Proceso auxiliar: generar guías y programas"
        '
        'mnuProcGuiaDetalle
        '
        Me.mnuProcGuiaDetalle.Name = "mnuProcGuiaDetalle"
        Me.mnuProcGuiaDetalle.Text = "Proceso auxiliar: generar guía y programa por proceso"
        '
        'mnuInformeProcColgado
        '
        Me.mnuInformeProcColgado.Name = "mnuInformeProcColgado"
        Me.mnuInformeProcColgado.Text = "Proceso auxiliar: informe colgado"
        '
        'mnuInformeProcDescolgado
        '
        Me.mnuInformeProcDescolgado.Name = "mnuInformeProcDescolgado"
        Me.mnuInformeProcDescolgado.Text = "Proceso auxiliar: informe descolgado"
        '
        'mnuInformeGenerarProc
        '
        Me.mnuInformeGenerarProc.Name = "mnuInformeGenerarProc"
        Me.mnuInformeGenerarProc.Text = "Proceso auxiliar: informe resumido"
        '
        'mnuControlCalidad
        '
        Me.mnuControlCalidad.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.mnuIngresoControlCalidad, Me.mnuReproceso, Me.mnuInformeControlCalidad})
        Me.mnuControlCalidad.Name = "mnuControlCalidad"
        Me.mnuControlCalidad.Text = "&Control de calidad"
        '
        'mnuIngresoControlCalidad
        '
        Me.mnuIngresoControlCalidad.Name = "mnuIngresoControlCalidad"
        Me.mnuIngresoControlCalidad.Text = "Ingreso control de calidad"
        '
        'mnuReproceso
        '
        Me.mnuReproceso.Name = "mnuReproceso"
        Me.mnuReproceso.Text = "Reprocesos"
        '
        'mnuInformeControlCalidad
        '
        Me.mnuInformeControlCalidad.Name = "mnuInformeControlCalidad"
        Me.mnuInformeControlCalidad.Text = "Informe control de calidad"
        '
        'stsPrincipal
        '
        Me.stsPrincipal.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.staUsuario})
        Me.stsPrincipal.Location = New System.Drawing.Point(0, 540)
        Me.stsPrincipal.Name = "stsPrincipal"
        Me.stsPrincipal.Size = New System.Drawing.Size(784, 22)
        Me.stsPrincipal.TabIndex = 1
        '
        'staUsuario
        '
        Me.staUsuario.Name = "staUsuario"
        Me.staUsuario.Size = New System.Drawing.Size(0, 17)
        '
        'frmPrincipal
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 562)
        Me.Controls.Add(Me.stsPrincipal)
        Me.Controls.Add(Me.mnsPrincipal)
        Me.MainMenuStrip = Me.mnsPrincipal
        Me.Name = "frmPrincipal"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Control de Recepción"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.mnsPrincipal.ResumeLayout(False)
        Me.mnsPrincipal.PerformLayout()
        Me.stsPrincipal.ResumeLayout(False)
        Me.stsPrincipal.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents mnsPrincipal As System.Windows.Forms.MenuStrip
    Friend WithEvents mnuUsuarios As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuParametros As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRegistroEmpresa As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuAcercaDe As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuSalir As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuArchivo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRegion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCiudad As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuComuna As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCobrador As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCondPago As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCondVenta As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuVendedor As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuClientes As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuProductos As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMaestro As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuTurno As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuViga As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuMantencion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuIngresoGuia As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuConsultaGuia As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuOrdenTrabajo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuConsultaOT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuFacturacion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuListadoRecepcion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuListadoPrograma As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuRecepcion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuIngresoPrograma As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCorregirPrograma As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuConsultaPrograma As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuProgramaColgado As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuPrograma As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuIngresoColgado As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuCorreccionColgado As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformeDetallado As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuIngresoDescolgado As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuControlProduccion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformeProduccion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformeControlProduccion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformeProduccionCliente As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuProcColgado As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuProcDescolgado As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuProcGuiaMasivo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuProcGuiaDetalle As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformeProcColgado As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformeProcDescolgado As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformeGenerarProc As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuProduccion As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuIngresoControlCalidad As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuReproceso As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuInformeControlCalidad As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents mnuControlCalidad As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents stsPrincipal As System.Windows.Forms.StatusStrip
    Friend WithEvents staUsuario As System.Windows.Forms.ToolStripStatusLabel

End Class
