<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmReportes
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
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource9 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource10 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource11 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource12 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource13 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource14 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource15 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource16 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource17 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource18 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource19 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource20 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource21 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource22 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource23 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource24 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource25 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource26 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource27 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource28 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource29 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource30 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource31 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource32 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource33 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource34 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.paRegion_SelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.dtsODBC = New Control_Recepcion.dtsODBC
        Me.paGuiaCargar_rptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.paConsPrograma_rptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.paConsColgado_rptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.paConsDescolgado_rptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.paControlCalidad_rptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.paReproceso_RptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.paListControlCons_rptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.paListControlConsProg_rptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.paOrdenTrabajo_RptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.paGuiaCons_rptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.paConsOT_rptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.paCliente_RptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.paUsuario_RptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.paProductos_RptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.paVendedor_RptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.paCobradores_RptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.paInformeProduccion_RptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.paControlProduccion_rptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.paInformeGenerarProceso_RptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.paInformeProcesoColgado_RptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.paInformeProcesoDesColgado_RptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.paProgramaColgado_RptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.paProgramaControlcalidad_rptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.paInformeControlCalidad_RptBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.rptView = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptViewGuia = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptPrograma = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptColgado = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptDescolgado = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptControlCalidad = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptReproceso = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptListadoControl = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptListadoControlProg = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptOrdenTrabajo = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptGuiaConsResumido = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rpt_ConsOT = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptCliente = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptClienteBloqueado = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptUsuario = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptProducto = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptVendedor = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptCobrador = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptClienteSin = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptClienteBloqueadoSin = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptColgadoRpt = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptInformeProduccion = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptDescolgadoProd = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptInformeResumido = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptInformeProcAuxColgado = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptInformeProcAuxDescolgado = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptProgramadoColgado = New Microsoft.Reporting.WinForms.ReportViewer
        Me.rptPrgControlCalidad = New Microsoft.Reporting.WinForms.ReportViewer
        Me.paRegion_SelTableAdapter = New Control_Recepcion.dtsODBCTableAdapters.paRegion_SelTableAdapter
        Me.paGuiaCargar_rptTableAdapter = New Control_Recepcion.dtsODBCTableAdapters.paGuiaCargar_rptTableAdapter
        Me.paConsPrograma_rptTableAdapter = New Control_Recepcion.dtsODBCTableAdapters.paConsPrograma_rptTableAdapter
        Me.paConsColgado_rptTableAdapter = New Control_Recepcion.dtsODBCTableAdapters.paConsColgado_rptTableAdapter
        Me.paConsDescolgado_rptTableAdapter = New Control_Recepcion.dtsODBCTableAdapters.paConsDescolgado_rptTableAdapter
        Me.paControlCalidad_rptTableAdapter = New Control_Recepcion.dtsODBCTableAdapters.paControlCalidad_rptTableAdapter
        Me.paReproceso_RptTableAdapter = New Control_Recepcion.dtsODBCTableAdapters.paReproceso_RptTableAdapter
        Me.paListControlCons_rptTableAdapter = New Control_Recepcion.dtsODBCTableAdapters.paListControlCons_rptTableAdapter
        Me.paListControlConsProg_rptTableAdapter = New Control_Recepcion.dtsODBCTableAdapters.paListControlConsProg_rptTableAdapter
        Me.paOrdenTrabajo_RptTableAdapter = New Control_Recepcion.dtsODBCTableAdapters.paOrdenTrabajo_RptTableAdapter
        Me.paGuiaCons_rptTableAdapter = New Control_Recepcion.dtsODBCTableAdapters.paGuiaCons_rptTableAdapter
        Me.paConsOT_rptTableAdapter = New Control_Recepcion.dtsODBCTableAdapters.paConsOT_rptTableAdapter
        Me.paCliente_RptTableAdapter = New Control_Recepcion.dtsODBCTableAdapters.paCliente_RptTableAdapter
        Me.paUsuario_RptTableAdapter = New Control_Recepcion.dtsODBCTableAdapters.paUsuario_RptTableAdapter
        Me.paProductos_RptTableAdapter = New Control_Recepcion.dtsODBCTableAdapters.paProductos_RptTableAdapter
        Me.paVendedor_RptTableAdapter = New Control_Recepcion.dtsODBCTableAdapters.paVendedor_RptTableAdapter
        Me.paCobradores_RptTableAdapter = New Control_Recepcion.dtsODBCTableAdapters.paCobradores_RptTableAdapter
        Me.paInformeProduccion_RptTableAdapter = New Control_Recepcion.dtsODBCTableAdapters.paInformeProduccion_RptTableAdapter
        Me.paControlProduccion_rptTableAdapter = New Control_Recepcion.dtsODBCTableAdapters.paControlProduccion_rptTableAdapter
        Me.paInformeGenerarProceso_RptTableAdapter = New Control_Recepcion.dtsODBCTableAdapters.paInformeGenerarProceso_RptTableAdapter
        Me.paInformeProcesoColgado_RptTableAdapter = New Control_Recepcion.dtsODBCTableAdapters.paInformeProcesoColgado_RptTableAdapter
        Me.paInformeProcesoDesColgado_RptTableAdapter = New Control_Recepcion.dtsODBCTableAdapters.paInformeProcesoDesColgado_RptTableAdapter
        Me.paProgramaColgado_RptTableAdapter = New Control_Recepcion.dtsODBCTableAdapters.paProgramaColgado_RptTableAdapter
        Me.paProgramaControlcalidad_rptTableAdapter = New Control_Recepcion.dtsODBCTableAdapters.paProgramaControlcalidad_rptTableAdapter
        Me.rptInformeControlCalidad = New Microsoft.Reporting.WinForms.ReportViewer
        Me.PaInformeControlCalidad_RptTableAdapter = New Control_Recepcion.dtsODBCTableAdapters.paInformeControlCalidad_RptTableAdapter
        CType(Me.paRegion_SelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dtsODBC, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.paGuiaCargar_rptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.paConsPrograma_rptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.paConsColgado_rptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.paConsDescolgado_rptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.paControlCalidad_rptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.paReproceso_RptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.paListControlCons_rptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.paListControlConsProg_rptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.paOrdenTrabajo_RptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.paGuiaCons_rptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.paConsOT_rptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.paCliente_RptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.paUsuario_RptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.paProductos_RptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.paVendedor_RptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.paCobradores_RptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.paInformeProduccion_RptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.paControlProduccion_rptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.paInformeGenerarProceso_RptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.paInformeProcesoColgado_RptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.paInformeProcesoDesColgado_RptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.paProgramaColgado_RptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.paProgramaControlcalidad_rptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.paInformeControlCalidad_RptBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'paRegion_SelBindingSource
        '
        Me.paRegion_SelBindingSource.DataMember = "paRegion_Sel"
        Me.paRegion_SelBindingSource.DataSource = Me.dtsODBC
        '
        'dtsODBC
        '
        Me.dtsODBC.DataSetName = "dtsODBC"
        Me.dtsODBC.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'paGuiaCargar_rptBindingSource
        '
        Me.paGuiaCargar_rptBindingSource.DataMember = "paGuiaCargar_rpt"
        Me.paGuiaCargar_rptBindingSource.DataSource = Me.dtsODBC
        Me.paGuiaCargar_rptBindingSource.Filter = ""
        '
        'paConsPrograma_rptBindingSource
        '
        Me.paConsPrograma_rptBindingSource.DataMember = "paConsPrograma_rpt"
        Me.paConsPrograma_rptBindingSource.DataSource = Me.dtsODBC
        '
        'paConsColgado_rptBindingSource
        '
        Me.paConsColgado_rptBindingSource.DataMember = "paConsColgado_rpt"
        Me.paConsColgado_rptBindingSource.DataSource = Me.dtsODBC
        '
        'paConsDescolgado_rptBindingSource
        '
        Me.paConsDescolgado_rptBindingSource.DataMember = "paConsDescolgado_rpt"
        Me.paConsDescolgado_rptBindingSource.DataSource = Me.dtsODBC
        '
        'paControlCalidad_rptBindingSource
        '
        Me.paControlCalidad_rptBindingSource.DataMember = "paControlCalidad_rpt"
        Me.paControlCalidad_rptBindingSource.DataSource = Me.dtsODBC
        '
        'paReproceso_RptBindingSource
        '
        Me.paReproceso_RptBindingSource.DataMember = "paReproceso_Rpt"
        Me.paReproceso_RptBindingSource.DataSource = Me.dtsODBC
        '
        'paListControlCons_rptBindingSource
        '
        Me.paListControlCons_rptBindingSource.DataMember = "paListControlCons_rpt"
        Me.paListControlCons_rptBindingSource.DataSource = Me.dtsODBC
        '
        'paListControlConsProg_rptBindingSource
        '
        Me.paListControlConsProg_rptBindingSource.DataMember = "paListControlConsProg_rpt"
        Me.paListControlConsProg_rptBindingSource.DataSource = Me.dtsODBC
        '
        'paOrdenTrabajo_RptBindingSource
        '
        Me.paOrdenTrabajo_RptBindingSource.DataMember = "paOrdenTrabajo_Rpt"
        Me.paOrdenTrabajo_RptBindingSource.DataSource = Me.dtsODBC
        '
        'paGuiaCons_rptBindingSource
        '
        Me.paGuiaCons_rptBindingSource.DataMember = "paGuiaCons_rpt"
        Me.paGuiaCons_rptBindingSource.DataSource = Me.dtsODBC
        '
        'paConsOT_rptBindingSource
        '
        Me.paConsOT_rptBindingSource.DataMember = "paConsOT_rpt"
        Me.paConsOT_rptBindingSource.DataSource = Me.dtsODBC
        '
        'paCliente_RptBindingSource
        '
        Me.paCliente_RptBindingSource.DataMember = "paCliente_Rpt"
        Me.paCliente_RptBindingSource.DataSource = Me.dtsODBC
        '
        'paUsuario_RptBindingSource
        '
        Me.paUsuario_RptBindingSource.DataMember = "paUsuario_Rpt"
        Me.paUsuario_RptBindingSource.DataSource = Me.dtsODBC
        '
        'paProductos_RptBindingSource
        '
        Me.paProductos_RptBindingSource.DataMember = "paProductos_Rpt"
        Me.paProductos_RptBindingSource.DataSource = Me.dtsODBC
        '
        'paVendedor_RptBindingSource
        '
        Me.paVendedor_RptBindingSource.DataMember = "paVendedor_Rpt"
        Me.paVendedor_RptBindingSource.DataSource = Me.dtsODBC
        '
        'paCobradores_RptBindingSource
        '
        Me.paCobradores_RptBindingSource.DataMember = "paCobradores_Rpt"
        Me.paCobradores_RptBindingSource.DataSource = Me.dtsODBC
        '
        'paInformeProduccion_RptBindingSource
        '
        Me.paInformeProduccion_RptBindingSource.DataMember = "paInformeProduccion_Rpt"
        Me.paInformeProduccion_RptBindingSource.DataSource = Me.dtsODBC
        '
        'paControlProduccion_rptBindingSource
        '
        Me.paControlProduccion_rptBindingSource.DataMember = "paControlProduccion_rpt"
        Me.paControlProduccion_rptBindingSource.DataSource = Me.dtsODBC
        '
        'paInformeGenerarProceso_RptBindingSource
        '
        Me.paInformeGenerarProceso_RptBindingSource.DataMember = "paInformeGenerarProceso_Rpt"
        Me.paInformeGenerarProceso_RptBindingSource.DataSource = Me.dtsODBC
        '
        'paInformeProcesoColgado_RptBindingSource
        '
        Me.paInformeProcesoColgado_RptBindingSource.DataMember = "paInformeProcesoColgado_Rpt"
        Me.paInformeProcesoColgado_RptBindingSource.DataSource = Me.dtsODBC
        '
        'paInformeProcesoDesColgado_RptBindingSource
        '
        Me.paInformeProcesoDesColgado_RptBindingSource.DataMember = "paInformeProcesoDesColgado_Rpt"
        Me.paInformeProcesoDesColgado_RptBindingSource.DataSource = Me.dtsODBC
        '
        'paProgramaColgado_RptBindingSource
        '
        Me.paProgramaColgado_RptBindingSource.DataMember = "paProgramaColgado_Rpt"
        Me.paProgramaColgado_RptBindingSource.DataSource = Me.dtsODBC
        '
        'paProgramaControlcalidad_rptBindingSource
        '
        Me.paProgramaControlcalidad_rptBindingSource.DataMember = "paProgramaControlcalidad_rpt"
        Me.paProgramaControlcalidad_rptBindingSource.DataSource = Me.dtsODBC
        '
        'paInformeControlCalidad_RptBindingSource
        '
        Me.paInformeControlCalidad_RptBindingSource.DataMember = "paInformeControlCalidad_Rpt"
        Me.paInformeControlCalidad_RptBindingSource.DataSource = Me.dtsODBC
        '
        'rptView
        '
        Me.rptView.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "dtsODBC_paRegion_Sel"
        ReportDataSource1.Value = Me.paRegion_SelBindingSource
        Me.rptView.LocalReport.DataSources.Add(ReportDataSource1)
        Me.rptView.LocalReport.ReportEmbeddedResource = "Control_Recepcion.rptRegion.rdlc"
        Me.rptView.Location = New System.Drawing.Point(0, 0)
        Me.rptView.Name = "rptView"
        Me.rptView.Size = New System.Drawing.Size(984, 532)
        Me.rptView.TabIndex = 0
        Me.rptView.Visible = False
        '
        'rptViewGuia
        '
        Me.rptViewGuia.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource2.Name = "dtsODBC_paRegion_Sel"
        ReportDataSource2.Value = Me.paRegion_SelBindingSource
        ReportDataSource3.Name = "dtsODBC_paGuiaCargar_rpt"
        ReportDataSource3.Value = Me.paGuiaCargar_rptBindingSource
        Me.rptViewGuia.LocalReport.DataSources.Add(ReportDataSource2)
        Me.rptViewGuia.LocalReport.DataSources.Add(ReportDataSource3)
        Me.rptViewGuia.LocalReport.ReportEmbeddedResource = "Control_Recepcion.rptGuiaRecepcion.rdlc"
        Me.rptViewGuia.Location = New System.Drawing.Point(0, 0)
        Me.rptViewGuia.Name = "rptViewGuia"
        Me.rptViewGuia.Size = New System.Drawing.Size(984, 532)
        Me.rptViewGuia.TabIndex = 1
        Me.rptViewGuia.Visible = False
        '
        'rptPrograma
        '
        Me.rptPrograma.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource4.Name = "dtsODBC_paRegion_Sel"
        ReportDataSource4.Value = Me.paRegion_SelBindingSource
        ReportDataSource5.Name = "dtsODBC_paGuiaCargar_rpt"
        ReportDataSource5.Value = Me.paGuiaCargar_rptBindingSource
        ReportDataSource6.Name = "dtsODBC_paConsPrograma_rpt"
        ReportDataSource6.Value = Me.paConsPrograma_rptBindingSource
        Me.rptPrograma.LocalReport.DataSources.Add(ReportDataSource4)
        Me.rptPrograma.LocalReport.DataSources.Add(ReportDataSource5)
        Me.rptPrograma.LocalReport.DataSources.Add(ReportDataSource6)
        Me.rptPrograma.LocalReport.ReportEmbeddedResource = "Control_Recepcion.rptPrograma.rdlc"
        Me.rptPrograma.Location = New System.Drawing.Point(0, 0)
        Me.rptPrograma.Name = "rptPrograma"
        Me.rptPrograma.Size = New System.Drawing.Size(984, 532)
        Me.rptPrograma.TabIndex = 2
        Me.rptPrograma.Visible = False
        '
        'rptColgado
        '
        Me.rptColgado.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource7.Name = "dtsODBC_paConsColgado_rpt"
        ReportDataSource7.Value = Me.paConsColgado_rptBindingSource
        Me.rptColgado.LocalReport.DataSources.Add(ReportDataSource7)
        Me.rptColgado.LocalReport.ReportEmbeddedResource = "Control_Recepcion.rptColgado.rdlc"
        Me.rptColgado.Location = New System.Drawing.Point(0, 0)
        Me.rptColgado.Name = "rptColgado"
        Me.rptColgado.Size = New System.Drawing.Size(984, 532)
        Me.rptColgado.TabIndex = 3
        Me.rptColgado.Visible = False
        '
        'rptDescolgado
        '
        Me.rptDescolgado.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource8.Name = "dtsODBC_paConsDescolgado_rpt"
        ReportDataSource8.Value = Me.paConsDescolgado_rptBindingSource
        Me.rptDescolgado.LocalReport.DataSources.Add(ReportDataSource8)
        Me.rptDescolgado.LocalReport.ReportEmbeddedResource = "Control_Recepcion.rptDescolgado.rdlc"
        Me.rptDescolgado.Location = New System.Drawing.Point(0, 0)
        Me.rptDescolgado.Name = "rptDescolgado"
        Me.rptDescolgado.Size = New System.Drawing.Size(984, 532)
        Me.rptDescolgado.TabIndex = 4
        Me.rptDescolgado.Visible = False
        '
        'rptControlCalidad
        '
        Me.rptControlCalidad.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource9.Name = "dtsODBC_paControlCalidad_rpt"
        ReportDataSource9.Value = Me.paControlCalidad_rptBindingSource
        Me.rptControlCalidad.LocalReport.DataSources.Add(ReportDataSource9)
        Me.rptControlCalidad.LocalReport.ReportEmbeddedResource = "Control_Recepcion.rptControlCalidad.rdlc"
        Me.rptControlCalidad.Location = New System.Drawing.Point(0, 0)
        Me.rptControlCalidad.Name = "rptControlCalidad"
        Me.rptControlCalidad.Size = New System.Drawing.Size(984, 532)
        Me.rptControlCalidad.TabIndex = 5
        Me.rptControlCalidad.Visible = False
        '
        'rptReproceso
        '
        Me.rptReproceso.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource10.Name = "dtsODBC_paReproceso_Rpt"
        ReportDataSource10.Value = Me.paReproceso_RptBindingSource
        Me.rptReproceso.LocalReport.DataSources.Add(ReportDataSource10)
        Me.rptReproceso.LocalReport.ReportEmbeddedResource = "Control_Recepcion.rptRepoceso.rdlc"
        Me.rptReproceso.Location = New System.Drawing.Point(0, 0)
        Me.rptReproceso.Name = "rptReproceso"
        Me.rptReproceso.Size = New System.Drawing.Size(984, 532)
        Me.rptReproceso.TabIndex = 6
        Me.rptReproceso.Visible = False
        '
        'rptListadoControl
        '
        Me.rptListadoControl.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource11.Name = "dtsODBC_paListControlCons_rpt"
        ReportDataSource11.Value = Me.paListControlCons_rptBindingSource
        ReportDataSource12.Name = "dtsODBC_paListControlConsProg_rpt"
        ReportDataSource12.Value = Me.paListControlConsProg_rptBindingSource
        Me.rptListadoControl.LocalReport.DataSources.Add(ReportDataSource11)
        Me.rptListadoControl.LocalReport.DataSources.Add(ReportDataSource12)
        Me.rptListadoControl.LocalReport.ReportEmbeddedResource = "Control_Recepcion.rptListadoControl.rdlc"
        Me.rptListadoControl.Location = New System.Drawing.Point(0, 0)
        Me.rptListadoControl.Name = "rptListadoControl"
        Me.rptListadoControl.Size = New System.Drawing.Size(984, 532)
        Me.rptListadoControl.TabIndex = 7
        Me.rptListadoControl.Visible = False
        '
        'rptListadoControlProg
        '
        Me.rptListadoControlProg.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource13.Name = "dtsODBC_paListControlCons_rpt"
        ReportDataSource13.Value = Me.paListControlCons_rptBindingSource
        ReportDataSource14.Name = "dtsODBC_paListControlConsProg_rpt"
        ReportDataSource14.Value = Me.paListControlConsProg_rptBindingSource
        Me.rptListadoControlProg.LocalReport.DataSources.Add(ReportDataSource13)
        Me.rptListadoControlProg.LocalReport.DataSources.Add(ReportDataSource14)
        Me.rptListadoControlProg.LocalReport.ReportEmbeddedResource = "Control_Recepcion.rptListadoControlProg.rdlc"
        Me.rptListadoControlProg.Location = New System.Drawing.Point(0, 0)
        Me.rptListadoControlProg.Name = "rptListadoControlProg"
        Me.rptListadoControlProg.Size = New System.Drawing.Size(984, 532)
        Me.rptListadoControlProg.TabIndex = 8
        Me.rptListadoControlProg.Visible = False
        '
        'rptOrdenTrabajo
        '
        Me.rptOrdenTrabajo.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource15.Name = "dtsODBC_paOrdenTrabajo_Rpt"
        ReportDataSource15.Value = Me.paOrdenTrabajo_RptBindingSource
        Me.rptOrdenTrabajo.LocalReport.DataSources.Add(ReportDataSource15)
        Me.rptOrdenTrabajo.LocalReport.ReportEmbeddedResource = "Control_Recepcion.rptOrdenTrabajo.rdlc"
        Me.rptOrdenTrabajo.Location = New System.Drawing.Point(0, 0)
        Me.rptOrdenTrabajo.Name = "rptOrdenTrabajo"
        Me.rptOrdenTrabajo.Size = New System.Drawing.Size(984, 532)
        Me.rptOrdenTrabajo.TabIndex = 9
        Me.rptOrdenTrabajo.Visible = False
        '
        'rptGuiaConsResumido
        '
        Me.rptGuiaConsResumido.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource16.Name = "dtsODBC_paGuiaCons_rpt"
        ReportDataSource16.Value = Me.paGuiaCons_rptBindingSource
        Me.rptGuiaConsResumido.LocalReport.DataSources.Add(ReportDataSource16)
        Me.rptGuiaConsResumido.LocalReport.ReportEmbeddedResource = "Control_Recepcion.rptGuiaConsResumido.rdlc"
        Me.rptGuiaConsResumido.Location = New System.Drawing.Point(0, 0)
        Me.rptGuiaConsResumido.Name = "rptGuiaConsResumido"
        Me.rptGuiaConsResumido.Size = New System.Drawing.Size(984, 532)
        Me.rptGuiaConsResumido.TabIndex = 10
        Me.rptGuiaConsResumido.Visible = False
        '
        'rpt_ConsOT
        '
        Me.rpt_ConsOT.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource17.Name = "dtsODBC_paConsOT_rpt"
        ReportDataSource17.Value = Me.paConsOT_rptBindingSource
        Me.rpt_ConsOT.LocalReport.DataSources.Add(ReportDataSource17)
        Me.rpt_ConsOT.LocalReport.ReportEmbeddedResource = "Control_Recepcion.RptCons_OT.rdlc"
        Me.rpt_ConsOT.Location = New System.Drawing.Point(0, 0)
        Me.rpt_ConsOT.Name = "rpt_ConsOT"
        Me.rpt_ConsOT.Size = New System.Drawing.Size(984, 532)
        Me.rpt_ConsOT.TabIndex = 11
        Me.rpt_ConsOT.Visible = False
        '
        'rptCliente
        '
        Me.rptCliente.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource18.Name = "dtsODBC_paCliente_Rpt"
        ReportDataSource18.Value = Me.paCliente_RptBindingSource
        Me.rptCliente.LocalReport.DataSources.Add(ReportDataSource18)
        Me.rptCliente.LocalReport.ReportEmbeddedResource = "Control_Recepcion.rptCliente.rdlc"
        Me.rptCliente.Location = New System.Drawing.Point(0, 0)
        Me.rptCliente.Name = "rptCliente"
        Me.rptCliente.Size = New System.Drawing.Size(984, 532)
        Me.rptCliente.TabIndex = 12
        Me.rptCliente.Visible = False
        '
        'rptClienteBloqueado
        '
        Me.rptClienteBloqueado.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource19.Name = "dtsODBC_paCliente_Rpt"
        ReportDataSource19.Value = Me.paCliente_RptBindingSource
        Me.rptClienteBloqueado.LocalReport.DataSources.Add(ReportDataSource19)
        Me.rptClienteBloqueado.LocalReport.ReportEmbeddedResource = "Control_Recepcion.rptClienteBloqueado.rdlc"
        Me.rptClienteBloqueado.Location = New System.Drawing.Point(0, 0)
        Me.rptClienteBloqueado.Name = "rptClienteBloqueado"
        Me.rptClienteBloqueado.Size = New System.Drawing.Size(984, 532)
        Me.rptClienteBloqueado.TabIndex = 13
        Me.rptClienteBloqueado.Visible = False
        '
        'rptUsuario
        '
        Me.rptUsuario.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource20.Name = "dtsODBC_paUsuario_Rpt"
        ReportDataSource20.Value = Me.paUsuario_RptBindingSource
        Me.rptUsuario.LocalReport.DataSources.Add(ReportDataSource20)
        Me.rptUsuario.LocalReport.ReportEmbeddedResource = "Control_Recepcion.rptUsuario.rdlc"
        Me.rptUsuario.Location = New System.Drawing.Point(0, 0)
        Me.rptUsuario.Name = "rptUsuario"
        Me.rptUsuario.Size = New System.Drawing.Size(984, 532)
        Me.rptUsuario.TabIndex = 14
        Me.rptUsuario.Visible = False
        '
        'rptProducto
        '
        Me.rptProducto.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource21.Name = "dtsODBC_paProductos_Rpt"
        ReportDataSource21.Value = Me.paProductos_RptBindingSource
        Me.rptProducto.LocalReport.DataSources.Add(ReportDataSource21)
        Me.rptProducto.LocalReport.ReportEmbeddedResource = "Control_Recepcion.rptProducto.rdlc"
        Me.rptProducto.Location = New System.Drawing.Point(0, 0)
        Me.rptProducto.Name = "rptProducto"
        Me.rptProducto.Size = New System.Drawing.Size(984, 532)
        Me.rptProducto.TabIndex = 15
        Me.rptProducto.Visible = False
        '
        'rptVendedor
        '
        Me.rptVendedor.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource22.Name = "dtsODBC_paVendedor_Rpt"
        ReportDataSource22.Value = Me.paVendedor_RptBindingSource
        Me.rptVendedor.LocalReport.DataSources.Add(ReportDataSource22)
        Me.rptVendedor.LocalReport.ReportEmbeddedResource = "Control_Recepcion.rptVendedor.rdlc"
        Me.rptVendedor.Location = New System.Drawing.Point(0, 0)
        Me.rptVendedor.Name = "rptVendedor"
        Me.rptVendedor.Size = New System.Drawing.Size(984, 532)
        Me.rptVendedor.TabIndex = 16
        Me.rptVendedor.Visible = False
        '
        'rptCobrador
        '
        Me.rptCobrador.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource23.Name = "dtsODBC_paCobradores_Rpt"
        ReportDataSource23.Value = Me.paCobradores_RptBindingSource
        Me.rptCobrador.LocalReport.DataSources.Add(ReportDataSource23)
        Me.rptCobrador.LocalReport.ReportEmbeddedResource = "Control_Recepcion.rptCobrador.rdlc"
        Me.rptCobrador.Location = New System.Drawing.Point(0, 0)
        Me.rptCobrador.Name = "rptCobrador"
        Me.rptCobrador.Size = New System.Drawing.Size(984, 532)
        Me.rptCobrador.TabIndex = 17
        Me.rptCobrador.Visible = False
        '
        'rptClienteSin
        '
        Me.rptClienteSin.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource24.Name = "dtsODBC_paCliente_Rpt"
        ReportDataSource24.Value = Me.paCliente_RptBindingSource
        Me.rptClienteSin.LocalReport.DataSources.Add(ReportDataSource24)
        Me.rptClienteSin.LocalReport.ReportEmbeddedResource = "Control_Recepcion.rptClienteSin.rdlc"
        Me.rptClienteSin.Location = New System.Drawing.Point(0, 0)
        Me.rptClienteSin.Name = "rptClienteSin"
        Me.rptClienteSin.Size = New System.Drawing.Size(984, 532)
        Me.rptClienteSin.TabIndex = 18
        Me.rptClienteSin.Visible = False
        '
        'rptClienteBloqueadoSin
        '
        Me.rptClienteBloqueadoSin.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource25.Name = "dtsODBC_paCliente_Rpt"
        ReportDataSource25.Value = Me.paCliente_RptBindingSource
        Me.rptClienteBloqueadoSin.LocalReport.DataSources.Add(ReportDataSource25)
        Me.rptClienteBloqueadoSin.LocalReport.ReportEmbeddedResource = "Control_Recepcion.rptClienteBloqueadoSin.rdlc"
        Me.rptClienteBloqueadoSin.Location = New System.Drawing.Point(0, 0)
        Me.rptClienteBloqueadoSin.Name = "rptClienteBloqueadoSin"
        Me.rptClienteBloqueadoSin.Size = New System.Drawing.Size(984, 532)
        Me.rptClienteBloqueadoSin.TabIndex = 19
        Me.rptClienteBloqueadoSin.Visible = False
        '
        'rptColgadoRpt
        '
        Me.rptColgadoRpt.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource26.Name = "dtsODBC_paConsColgado_rpt"
        ReportDataSource26.Value = Me.paConsColgado_rptBindingSource
        Me.rptColgadoRpt.LocalReport.DataSources.Add(ReportDataSource26)
        Me.rptColgadoRpt.LocalReport.ReportEmbeddedResource = "Control_Recepcion.rptColgadoRpt.rdlc"
        Me.rptColgadoRpt.Location = New System.Drawing.Point(0, 0)
        Me.rptColgadoRpt.Name = "rptColgadoRpt"
        Me.rptColgadoRpt.Size = New System.Drawing.Size(984, 532)
        Me.rptColgadoRpt.TabIndex = 20
        Me.rptColgadoRpt.Visible = False
        '
        'rptInformeProduccion
        '
        Me.rptInformeProduccion.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource27.Name = "dtsODBC_paInformeProduccion_Rpt"
        ReportDataSource27.Value = Me.paInformeProduccion_RptBindingSource
        Me.rptInformeProduccion.LocalReport.DataSources.Add(ReportDataSource27)
        Me.rptInformeProduccion.LocalReport.ReportEmbeddedResource = "Control_Recepcion.rptInformeProduccion.rdlc"
        Me.rptInformeProduccion.Location = New System.Drawing.Point(0, 0)
        Me.rptInformeProduccion.Name = "rptInformeProduccion"
        Me.rptInformeProduccion.Size = New System.Drawing.Size(984, 532)
        Me.rptInformeProduccion.TabIndex = 21
        Me.rptInformeProduccion.Visible = False
        '
        'rptDescolgadoProd
        '
        Me.rptDescolgadoProd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.rptDescolgadoProd.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ReportDataSource28.Name = "dtsODBC_paControlProduccion_rpt"
        ReportDataSource28.Value = Me.paControlProduccion_rptBindingSource
        Me.rptDescolgadoProd.LocalReport.DataSources.Add(ReportDataSource28)
        Me.rptDescolgadoProd.LocalReport.ReportEmbeddedResource = "Control_Recepcion.rptDescolgadoProd.rdlc"
        Me.rptDescolgadoProd.Location = New System.Drawing.Point(0, 0)
        Me.rptDescolgadoProd.Name = "rptDescolgadoProd"
        Me.rptDescolgadoProd.Size = New System.Drawing.Size(984, 532)
        Me.rptDescolgadoProd.TabIndex = 22
        Me.rptDescolgadoProd.Visible = False
        Me.rptDescolgadoProd.ZoomMode = Microsoft.Reporting.WinForms.ZoomMode.PageWidth
        '
        'rptInformeResumido
        '
        Me.rptInformeResumido.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource29.Name = "dtsODBC_paInformeGenerarProceso_Rpt"
        ReportDataSource29.Value = Me.paInformeGenerarProceso_RptBindingSource
        Me.rptInformeResumido.LocalReport.DataSources.Add(ReportDataSource29)
        Me.rptInformeResumido.LocalReport.ReportEmbeddedResource = "Control_Recepcion.rptInformeResumido.rdlc"
        Me.rptInformeResumido.Location = New System.Drawing.Point(0, 0)
        Me.rptInformeResumido.Name = "rptInformeResumido"
        Me.rptInformeResumido.Size = New System.Drawing.Size(984, 532)
        Me.rptInformeResumido.TabIndex = 23
        Me.rptInformeResumido.Visible = False
        '
        'rptInformeProcAuxColgado
        '
        Me.rptInformeProcAuxColgado.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource30.Name = "dtsODBC_paInformeProcesoColgado_Rpt"
        ReportDataSource30.Value = Me.paInformeProcesoColgado_RptBindingSource
        Me.rptInformeProcAuxColgado.LocalReport.DataSources.Add(ReportDataSource30)
        Me.rptInformeProcAuxColgado.LocalReport.ReportEmbeddedResource = "Control_Recepcion.rptInformeProcColgado.rdlc"
        Me.rptInformeProcAuxColgado.Location = New System.Drawing.Point(0, 0)
        Me.rptInformeProcAuxColgado.Name = "rptInformeProcAuxColgado"
        Me.rptInformeProcAuxColgado.Size = New System.Drawing.Size(984, 532)
        Me.rptInformeProcAuxColgado.TabIndex = 24
        Me.rptInformeProcAuxColgado.Visible = False
        '
        'rptInformeProcAuxDescolgado
        '
        Me.rptInformeProcAuxDescolgado.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource31.Name = "dtsODBC_paInformeProcesoDesColgado_Rpt"
        ReportDataSource31.Value = Me.paInformeProcesoDesColgado_RptBindingSource
        Me.rptInformeProcAuxDescolgado.LocalReport.DataSources.Add(ReportDataSource31)
        Me.rptInformeProcAuxDescolgado.LocalReport.ReportEmbeddedResource = "Control_Recepcion.rptInformeProcDescolgado.rdlc"
        Me.rptInformeProcAuxDescolgado.Location = New System.Drawing.Point(0, 0)
        Me.rptInformeProcAuxDescolgado.Name = "rptInformeProcAuxDescolgado"
        Me.rptInformeProcAuxDescolgado.Size = New System.Drawing.Size(984, 532)
        Me.rptInformeProcAuxDescolgado.TabIndex = 25
        Me.rptInformeProcAuxDescolgado.Visible = False
        '
        'rptProgramadoColgado
        '
        Me.rptProgramadoColgado.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource32.Name = "dtsODBC_paProgramaColgado_Rpt"
        ReportDataSource32.Value = Me.paProgramaColgado_RptBindingSource
        Me.rptProgramadoColgado.LocalReport.DataSources.Add(ReportDataSource32)
        Me.rptProgramadoColgado.LocalReport.ReportEmbeddedResource = "Control_Recepcion.rptInformeProgramaColgado.rdlc"
        Me.rptProgramadoColgado.Location = New System.Drawing.Point(0, 0)
        Me.rptProgramadoColgado.Name = "rptProgramadoColgado"
        Me.rptProgramadoColgado.Size = New System.Drawing.Size(984, 532)
        Me.rptProgramadoColgado.TabIndex = 26
        Me.rptProgramadoColgado.Visible = False
        '
        'rptPrgControlCalidad
        '
        Me.rptPrgControlCalidad.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource33.Name = "dtsODBC_paProgramaControlcalidad_rpt"
        ReportDataSource33.Value = Me.paProgramaControlcalidad_rptBindingSource
        Me.rptPrgControlCalidad.LocalReport.DataSources.Add(ReportDataSource33)
        Me.rptPrgControlCalidad.LocalReport.ReportEmbeddedResource = "Control_Recepcion.rptProgramaControlCalidad.rdlc"
        Me.rptPrgControlCalidad.Location = New System.Drawing.Point(0, 0)
        Me.rptPrgControlCalidad.Name = "rptPrgControlCalidad"
        Me.rptPrgControlCalidad.Size = New System.Drawing.Size(984, 532)
        Me.rptPrgControlCalidad.TabIndex = 27
        Me.rptPrgControlCalidad.Visible = False
        '
        'paRegion_SelTableAdapter
        '
        Me.paRegion_SelTableAdapter.ClearBeforeFill = True
        '
        'paGuiaCargar_rptTableAdapter
        '
        Me.paGuiaCargar_rptTableAdapter.ClearBeforeFill = True
        '
        'paConsPrograma_rptTableAdapter
        '
        Me.paConsPrograma_rptTableAdapter.ClearBeforeFill = True
        '
        'paConsColgado_rptTableAdapter
        '
        Me.paConsColgado_rptTableAdapter.ClearBeforeFill = True
        '
        'paConsDescolgado_rptTableAdapter
        '
        Me.paConsDescolgado_rptTableAdapter.ClearBeforeFill = True
        '
        'paControlCalidad_rptTableAdapter
        '
        Me.paControlCalidad_rptTableAdapter.ClearBeforeFill = True
        '
        'paReproceso_RptTableAdapter
        '
        Me.paReproceso_RptTableAdapter.ClearBeforeFill = True
        '
        'paListControlCons_rptTableAdapter
        '
        Me.paListControlCons_rptTableAdapter.ClearBeforeFill = True
        '
        'paListControlConsProg_rptTableAdapter
        '
        Me.paListControlConsProg_rptTableAdapter.ClearBeforeFill = True
        '
        'paOrdenTrabajo_RptTableAdapter
        '
        Me.paOrdenTrabajo_RptTableAdapter.ClearBeforeFill = True
        '
        'paGuiaCons_rptTableAdapter
        '
        Me.paGuiaCons_rptTableAdapter.ClearBeforeFill = True
        '
        'paConsOT_rptTableAdapter
        '
        Me.paConsOT_rptTableAdapter.ClearBeforeFill = True
        '
        'paCliente_RptTableAdapter
        '
        Me.paCliente_RptTableAdapter.ClearBeforeFill = True
        '
        'paUsuario_RptTableAdapter
        '
        Me.paUsuario_RptTableAdapter.ClearBeforeFill = True
        '
        'paProductos_RptTableAdapter
        '
        Me.paProductos_RptTableAdapter.ClearBeforeFill = True
        '
        'paVendedor_RptTableAdapter
        '
        Me.paVendedor_RptTableAdapter.ClearBeforeFill = True
        '
        'paCobradores_RptTableAdapter
        '
        Me.paCobradores_RptTableAdapter.ClearBeforeFill = True
        '
        'paInformeProduccion_RptTableAdapter
        '
        Me.paInformeProduccion_RptTableAdapter.ClearBeforeFill = True
        '
        'paControlProduccion_rptTableAdapter
        '
        Me.paControlProduccion_rptTableAdapter.ClearBeforeFill = True
        '
        'paInformeGenerarProceso_RptTableAdapter
        '
        Me.paInformeGenerarProceso_RptTableAdapter.ClearBeforeFill = True
        '
        'paInformeProcesoColgado_RptTableAdapter
        '
        Me.paInformeProcesoColgado_RptTableAdapter.ClearBeforeFill = True
        '
        'paInformeProcesoDesColgado_RptTableAdapter
        '
        Me.paInformeProcesoDesColgado_RptTableAdapter.ClearBeforeFill = True
        '
        'paProgramaColgado_RptTableAdapter
        '
        Me.paProgramaColgado_RptTableAdapter.ClearBeforeFill = True
        '
        'paProgramaControlcalidad_rptTableAdapter
        '
        Me.paProgramaControlcalidad_rptTableAdapter.ClearBeforeFill = True
        '
        'rptInformeControlCalidad
        '
        Me.rptInformeControlCalidad.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource34.Name = "dtsODBC_paInformeControlCalidad_Rpt"
        ReportDataSource34.Value = Me.paInformeControlCalidad_RptBindingSource
        Me.rptInformeControlCalidad.LocalReport.DataSources.Add(ReportDataSource34)
        Me.rptInformeControlCalidad.LocalReport.ReportEmbeddedResource = "Control_Recepcion.rptInformeControlCalidad.rdlc"
        Me.rptInformeControlCalidad.Location = New System.Drawing.Point(0, 0)
        Me.rptInformeControlCalidad.Name = "rptInformeControlCalidad"
        Me.rptInformeControlCalidad.Size = New System.Drawing.Size(984, 532)
        Me.rptInformeControlCalidad.TabIndex = 28
        Me.rptInformeControlCalidad.Visible = False
        '
        'PaInformeControlCalidad_RptTableAdapter
        '
        Me.PaInformeControlCalidad_RptTableAdapter.ClearBeforeFill = True
        '
        'frmReportes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 532)
        Me.Controls.Add(Me.rptInformeControlCalidad)
        Me.Controls.Add(Me.rptPrgControlCalidad)
        Me.Controls.Add(Me.rptProgramadoColgado)
        Me.Controls.Add(Me.rptInformeProcAuxDescolgado)
        Me.Controls.Add(Me.rptInformeProcAuxColgado)
        Me.Controls.Add(Me.rptInformeResumido)
        Me.Controls.Add(Me.rptDescolgadoProd)
        Me.Controls.Add(Me.rptInformeProduccion)
        Me.Controls.Add(Me.rptColgadoRpt)
        Me.Controls.Add(Me.rptClienteBloqueadoSin)
        Me.Controls.Add(Me.rptClienteSin)
        Me.Controls.Add(Me.rptCobrador)
        Me.Controls.Add(Me.rptVendedor)
        Me.Controls.Add(Me.rptProducto)
        Me.Controls.Add(Me.rptUsuario)
        Me.Controls.Add(Me.rptClienteBloqueado)
        Me.Controls.Add(Me.rptCliente)
        Me.Controls.Add(Me.rpt_ConsOT)
        Me.Controls.Add(Me.rptGuiaConsResumido)
        Me.Controls.Add(Me.rptOrdenTrabajo)
        Me.Controls.Add(Me.rptListadoControlProg)
        Me.Controls.Add(Me.rptListadoControl)
        Me.Controls.Add(Me.rptReproceso)
        Me.Controls.Add(Me.rptControlCalidad)
        Me.Controls.Add(Me.rptDescolgado)
        Me.Controls.Add(Me.rptColgado)
        Me.Controls.Add(Me.rptPrograma)
        Me.Controls.Add(Me.rptViewGuia)
        Me.Controls.Add(Me.rptView)
        Me.Name = "frmReportes"
        Me.Text = "Reporte"
        CType(Me.paRegion_SelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dtsODBC, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.paGuiaCargar_rptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.paConsPrograma_rptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.paConsColgado_rptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.paConsDescolgado_rptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.paControlCalidad_rptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.paReproceso_RptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.paListControlCons_rptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.paListControlConsProg_rptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.paOrdenTrabajo_RptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.paGuiaCons_rptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.paConsOT_rptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.paCliente_RptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.paUsuario_RptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.paProductos_RptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.paVendedor_RptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.paCobradores_RptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.paInformeProduccion_RptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.paControlProduccion_rptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.paInformeGenerarProceso_RptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.paInformeProcesoColgado_RptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.paInformeProcesoDesColgado_RptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.paProgramaColgado_RptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.paProgramaControlcalidad_rptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.paInformeControlCalidad_RptBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents rptView As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents paRegion_SelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents dtsODBC As Control_Recepcion.dtsODBC
    Friend WithEvents paRegion_SelTableAdapter As Control_Recepcion.dtsODBCTableAdapters.paRegion_SelTableAdapter
    Friend WithEvents rptViewGuia As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents paGuiaCargar_rptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents paGuiaCargar_rptTableAdapter As Control_Recepcion.dtsODBCTableAdapters.paGuiaCargar_rptTableAdapter
    Friend WithEvents rptPrograma As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents paConsPrograma_rptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents paConsPrograma_rptTableAdapter As Control_Recepcion.dtsODBCTableAdapters.paConsPrograma_rptTableAdapter
    Friend WithEvents paConsColgado_rptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents paConsColgado_rptTableAdapter As Control_Recepcion.dtsODBCTableAdapters.paConsColgado_rptTableAdapter
    Friend WithEvents rptColgado As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents rptDescolgado As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents paConsDescolgado_rptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents paConsDescolgado_rptTableAdapter As Control_Recepcion.dtsODBCTableAdapters.paConsDescolgado_rptTableAdapter
    Friend WithEvents rptControlCalidad As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents paControlCalidad_rptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents paControlCalidad_rptTableAdapter As Control_Recepcion.dtsODBCTableAdapters.paControlCalidad_rptTableAdapter
    Friend WithEvents rptReproceso As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents paReproceso_RptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents paReproceso_RptTableAdapter As Control_Recepcion.dtsODBCTableAdapters.paReproceso_RptTableAdapter
    Friend WithEvents rptListadoControl As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents paListControlCons_rptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents paListControlCons_rptTableAdapter As Control_Recepcion.dtsODBCTableAdapters.paListControlCons_rptTableAdapter
    Friend WithEvents rptListadoControlProg As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents paListControlConsProg_rptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents paListControlConsProg_rptTableAdapter As Control_Recepcion.dtsODBCTableAdapters.paListControlConsProg_rptTableAdapter
    Friend WithEvents rptOrdenTrabajo As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents paOrdenTrabajo_RptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents paOrdenTrabajo_RptTableAdapter As Control_Recepcion.dtsODBCTableAdapters.paOrdenTrabajo_RptTableAdapter
    Friend WithEvents rptGuiaConsResumido As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents paGuiaCons_rptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents paGuiaCons_rptTableAdapter As Control_Recepcion.dtsODBCTableAdapters.paGuiaCons_rptTableAdapter
    Friend WithEvents rpt_ConsOT As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents paConsOT_rptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents paConsOT_rptTableAdapter As Control_Recepcion.dtsODBCTableAdapters.paConsOT_rptTableAdapter
    Friend WithEvents rptCliente As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents paCliente_RptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents paCliente_RptTableAdapter As Control_Recepcion.dtsODBCTableAdapters.paCliente_RptTableAdapter
    Friend WithEvents rptClienteBloqueado As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents rptUsuario As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents paUsuario_RptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents paUsuario_RptTableAdapter As Control_Recepcion.dtsODBCTableAdapters.paUsuario_RptTableAdapter
    Friend WithEvents rptProducto As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents paProductos_RptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents paProductos_RptTableAdapter As Control_Recepcion.dtsODBCTableAdapters.paProductos_RptTableAdapter
    Friend WithEvents rptVendedor As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents paVendedor_RptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents paVendedor_RptTableAdapter As Control_Recepcion.dtsODBCTableAdapters.paVendedor_RptTableAdapter
    Friend WithEvents rptCobrador As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents paCobradores_RptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents paCobradores_RptTableAdapter As Control_Recepcion.dtsODBCTableAdapters.paCobradores_RptTableAdapter
    Friend WithEvents rptClienteSin As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents rptClienteBloqueadoSin As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents rptColgadoRpt As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents rptInformeProduccion As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents paInformeProduccion_RptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents paInformeProduccion_RptTableAdapter As Control_Recepcion.dtsODBCTableAdapters.paInformeProduccion_RptTableAdapter
    Friend WithEvents rptDescolgadoProd As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents paControlProduccion_rptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents paControlProduccion_rptTableAdapter As Control_Recepcion.dtsODBCTableAdapters.paControlProduccion_rptTableAdapter
    Friend WithEvents rptInformeResumido As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents paInformeGenerarProceso_RptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents paInformeGenerarProceso_RptTableAdapter As Control_Recepcion.dtsODBCTableAdapters.paInformeGenerarProceso_RptTableAdapter
    Friend WithEvents rptInformeProcAuxColgado As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents paInformeProcesoColgado_RptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents paInformeProcesoColgado_RptTableAdapter As Control_Recepcion.dtsODBCTableAdapters.paInformeProcesoColgado_RptTableAdapter
    Friend WithEvents rptInformeProcAuxDescolgado As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents paInformeProcesoDesColgado_RptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents paInformeProcesoDesColgado_RptTableAdapter As Control_Recepcion.dtsODBCTableAdapters.paInformeProcesoDesColgado_RptTableAdapter
    Friend WithEvents rptProgramadoColgado As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents paProgramaColgado_RptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents paProgramaColgado_RptTableAdapter As Control_Recepcion.dtsODBCTableAdapters.paProgramaColgado_RptTableAdapter
    Friend WithEvents rptPrgControlCalidad As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents paProgramaControlcalidad_rptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents paProgramaControlcalidad_rptTableAdapter As Control_Recepcion.dtsODBCTableAdapters.paProgramaControlcalidad_rptTableAdapter
    Friend WithEvents paInformeControlCalidad_RptBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents rptInformeControlCalidad As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents PaInformeControlCalidad_RptTableAdapter As Control_Recepcion.dtsODBCTableAdapters.paInformeControlCalidad_RptTableAdapter
End Class
