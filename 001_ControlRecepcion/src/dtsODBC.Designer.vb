'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("dtsODBC"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class dtsODBC
    Inherits Global.System.Data.DataSet
    
    Private tablepaCliente_Rpt As paCliente_RptDataTable
    
    Private tablepaCobradores_Rpt As paCobradores_RptDataTable
    
    Private tablepaConsColgado_rpt As paConsColgado_rptDataTable
    
    Private tablepaConsDescolgado_rpt As paConsDescolgado_rptDataTable
    
    Private tablepaConsOT_rpt As paConsOT_rptDataTable
    
    Private tablepaConsPrograma_rpt As paConsPrograma_rptDataTable
    
    Private tablepaControlProduccion_rpt As paControlProduccion_rptDataTable
    
    Private tablepaControlProduccionDet_rpt As paControlProduccionDet_rptDataTable
    
    Private tablepaGuiaCargar_rpt As paGuiaCargar_rptDataTable
    
    Private tablepaInformeControlCalidad_Rpt As paInformeControlCalidad_RptDataTable
    
    Private tablepaInformeGenerarProceso_Rpt As paInformeGenerarProceso_RptDataTable
    
    Private tablepaInformeProcesoColgado_Rpt As paInformeProcesoColgado_RptDataTable
    
    Private tablepaInformeProcesoDesColgado_Rpt As paInformeProcesoDesColgado_RptDataTable
    
    Private tablepaInformeProduccion_Rpt As paInformeProduccion_RptDataTable
    
    Private tablepaListControlCons_rpt As paListControlCons_rptDataTable
    
    Private tablepaListControlConsProg_rpt As paListControlConsProg_rptDataTable
    
    Private tablepaOrdenTrabajo_Rpt As paOrdenTrabajo_RptDataTable
    
    Private tablepaProductos_Rpt As paProductos_RptDataTable
    
    Private tablepaProgramaColgado_Rpt As paProgramaColgado_RptDataTable
    
    Private tablepaProgramaControlcalidad_rpt As paProgramaControlcalidad_rptDataTable
    
    Private tablepaUsuario_Rpt As paUsuario_RptDataTable
    
    Private tablepaVendedor_Rpt As paVendedor_RptDataTable
    
    Private tablepaServicio_Sel As paServicio_SelDataTable
    
    Private tablepaRegion_Sel As paRegion_SelDataTable
    
    Private tablepaReproceso_Rpt As paReproceso_RptDataTable
    
    Private tablepaControlCalidad_rpt As paControlCalidad_rptDataTable
    
    Private tablepaGuiaCons_rpt As paGuiaCons_rptDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("paCliente_Rpt")) Is Nothing) Then
                MyBase.Tables.Add(New paCliente_RptDataTable(ds.Tables("paCliente_Rpt")))
            End If
            If (Not (ds.Tables("paCobradores_Rpt")) Is Nothing) Then
                MyBase.Tables.Add(New paCobradores_RptDataTable(ds.Tables("paCobradores_Rpt")))
            End If
            If (Not (ds.Tables("paConsColgado_rpt")) Is Nothing) Then
                MyBase.Tables.Add(New paConsColgado_rptDataTable(ds.Tables("paConsColgado_rpt")))
            End If
            If (Not (ds.Tables("paConsDescolgado_rpt")) Is Nothing) Then
                MyBase.Tables.Add(New paConsDescolgado_rptDataTable(ds.Tables("paConsDescolgado_rpt")))
            End If
            If (Not (ds.Tables("paConsOT_rpt")) Is Nothing) Then
                MyBase.Tables.Add(New paConsOT_rptDataTable(ds.Tables("paConsOT_rpt")))
            End If
            If (Not (ds.Tables("paConsPrograma_rpt")) Is Nothing) Then
                MyBase.Tables.Add(New paConsPrograma_rptDataTable(ds.Tables("paConsPrograma_rpt")))
            End If
            If (Not (ds.Tables("paControlProduccion_rpt")) Is Nothing) Then
                MyBase.Tables.Add(New paControlProduccion_rptDataTable(ds.Tables("paControlProduccion_rpt")))
            End If
            If (Not (ds.Tables("paControlProduccionDet_rpt")) Is Nothing) Then
                MyBase.Tables.Add(New paControlProduccionDet_rptDataTable(ds.Tables("paControlProduccionDet_rpt")))
            End If
            If (Not (ds.Tables("paGuiaCargar_rpt")) Is Nothing) Then
                MyBase.Tables.Add(New paGuiaCargar_rptDataTable(ds.Tables("paGuiaCargar_rpt")))
            End If
            If (Not (ds.Tables("paInformeControlCalidad_Rpt")) Is Nothing) Then
                MyBase.Tables.Add(New paInformeControlCalidad_RptDataTable(ds.Tables("paInformeControlCalidad_Rpt")))
            End If
            If (Not (ds.Tables("paInformeGenerarProceso_Rpt")) Is Nothing) Then
                MyBase.Tables.Add(New paInformeGenerarProceso_RptDataTable(ds.Tables("paInformeGenerarProceso_Rpt")))
            End If
            If (Not (ds.Tables("paInformeProcesoColgado_Rpt")) Is Nothing) Then
                MyBase.Tables.Add(New paInformeProcesoColgado_RptDataTable(ds.Tables("paInformeProcesoColgado_Rpt")))
            End If
            If (Not (ds.Tables("paInformeProcesoDesColgado_Rpt")) Is Nothing) Then
                MyBase.Tables.Add(New paInformeProcesoDesColgado_RptDataTable(ds.Tables("paInformeProcesoDesColgado_Rpt")))
            End If
            If (Not (ds.Tables("paInformeProduccion_Rpt")) Is Nothing) Then
                MyBase.Tables.Add(New paInformeProduccion_RptDataTable(ds.Tables("paInformeProduccion_Rpt")))
            End If
            If (Not (ds.Tables("paListControlCons_rpt")) Is Nothing) Then
                MyBase.Tables.Add(New paListControlCons_rptDataTable(ds.Tables("paListControlCons_rpt")))
            End If
            If (Not (ds.Tables("paListControlConsProg_rpt")) Is Nothing) Then
                MyBase.Tables.Add(New paListControlConsProg_rptDataTable(ds.Tables("paListControlConsProg_rpt")))
            End If
            If (Not (ds.Tables("paOrdenTrabajo_Rpt")) Is Nothing) Then
                MyBase.Tables.Add(New paOrdenTrabajo_RptDataTable(ds.Tables("paOrdenTrabajo_Rpt")))
            End If
            If (Not (ds.Tables("paProductos_Rpt")) Is Nothing) Then
                MyBase.Tables.Add(New paProductos_RptDataTable(ds.Tables("paProductos_Rpt")))
            End If
            If (Not (ds.Tables("paProgramaColgado_Rpt")) Is Nothing) Then
                MyBase.Tables.Add(New paProgramaColgado_RptDataTable(ds.Tables("paProgramaColgado_Rpt")))
            End If
            If (Not (ds.Tables("paProgramaControlcalidad_rpt")) Is Nothing) Then
                MyBase.Tables.Add(New paProgramaControlcalidad_rptDataTable(ds.Tables("paProgramaControlcalidad_rpt")))
            End If
            If (Not (ds.Tables("paUsuario_Rpt")) Is Nothing) Then
                MyBase.Tables.Add(New paUsuario_RptDataTable(ds.Tables("paUsuario_Rpt")))
            End If
            If (Not (ds.Tables("paVendedor_Rpt")) Is Nothing) Then
                MyBase.Tables.Add(New paVendedor_RptDataTable(ds.Tables("paVendedor_Rpt")))
            End If
            If (Not (ds.Tables("paServicio_Sel")) Is Nothing) Then
                MyBase.Tables.Add(New paServicio_SelDataTable(ds.Tables("paServicio_Sel")))
            End If
            If (Not (ds.Tables("paRegion_Sel")) Is Nothing) Then
                MyBase.Tables.Add(New paRegion_SelDataTable(ds.Tables("paRegion_Sel")))
            End If
            If (Not (ds.Tables("paReproceso_Rpt")) Is Nothing) Then
                MyBase.Tables.Add(New paReproceso_RptDataTable(ds.Tables("paReproceso_Rpt")))
            End If
            If (Not (ds.Tables("paControlCalidad_rpt")) Is Nothing) Then
                MyBase.Tables.Add(New paControlCalidad_rptDataTable(ds.Tables("paControlCalidad_rpt")))
            End If
            If (Not (ds.Tables("paGuiaCons_rpt")) Is Nothing) Then
                MyBase.Tables.Add(New paGuiaCons_rptDataTable(ds.Tables("paGuiaCons_rpt")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paCliente_Rpt() As paCliente_RptDataTable
        Get
            Return Me.tablepaCliente_Rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paCobradores_Rpt() As paCobradores_RptDataTable
        Get
            Return Me.tablepaCobradores_Rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paConsColgado_rpt() As paConsColgado_rptDataTable
        Get
            Return Me.tablepaConsColgado_rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paConsDescolgado_rpt() As paConsDescolgado_rptDataTable
        Get
            Return Me.tablepaConsDescolgado_rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paConsOT_rpt() As paConsOT_rptDataTable
        Get
            Return Me.tablepaConsOT_rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paConsPrograma_rpt() As paConsPrograma_rptDataTable
        Get
            Return Me.tablepaConsPrograma_rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paControlProduccion_rpt() As paControlProduccion_rptDataTable
        Get
            Return Me.tablepaControlProduccion_rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paControlProduccionDet_rpt() As paControlProduccionDet_rptDataTable
        Get
            Return Me.tablepaControlProduccionDet_rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paGuiaCargar_rpt() As paGuiaCargar_rptDataTable
        Get
            Return Me.tablepaGuiaCargar_rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paInformeControlCalidad_Rpt() As paInformeControlCalidad_RptDataTable
        Get
            Return Me.tablepaInformeControlCalidad_Rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paInformeGenerarProceso_Rpt() As paInformeGenerarProceso_RptDataTable
        Get
            Return Me.tablepaInformeGenerarProceso_Rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paInformeProcesoColgado_Rpt() As paInformeProcesoColgado_RptDataTable
        Get
            Return Me.tablepaInformeProcesoColgado_Rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paInformeProcesoDesColgado_Rpt() As paInformeProcesoDesColgado_RptDataTable
        Get
            Return Me.tablepaInformeProcesoDesColgado_Rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paInformeProduccion_Rpt() As paInformeProduccion_RptDataTable
        Get
            Return Me.tablepaInformeProduccion_Rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paListControlCons_rpt() As paListControlCons_rptDataTable
        Get
            Return Me.tablepaListControlCons_rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paListControlConsProg_rpt() As paListControlConsProg_rptDataTable
        Get
            Return Me.tablepaListControlConsProg_rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paOrdenTrabajo_Rpt() As paOrdenTrabajo_RptDataTable
        Get
            Return Me.tablepaOrdenTrabajo_Rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paProductos_Rpt() As paProductos_RptDataTable
        Get
            Return Me.tablepaProductos_Rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paProgramaColgado_Rpt() As paProgramaColgado_RptDataTable
        Get
            Return Me.tablepaProgramaColgado_Rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paProgramaControlcalidad_rpt() As paProgramaControlcalidad_rptDataTable
        Get
            Return Me.tablepaProgramaControlcalidad_rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paUsuario_Rpt() As paUsuario_RptDataTable
        Get
            Return Me.tablepaUsuario_Rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paVendedor_Rpt() As paVendedor_RptDataTable
        Get
            Return Me.tablepaVendedor_Rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paServicio_Sel() As paServicio_SelDataTable
        Get
            Return Me.tablepaServicio_Sel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paRegion_Sel() As paRegion_SelDataTable
        Get
            Return Me.tablepaRegion_Sel
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paReproceso_Rpt() As paReproceso_RptDataTable
        Get
            Return Me.tablepaReproceso_Rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paControlCalidad_rpt() As paControlCalidad_rptDataTable
        Get
            Return Me.tablepaControlCalidad_rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property paGuiaCons_rpt() As paGuiaCons_rptDataTable
        Get
            Return Me.tablepaGuiaCons_rpt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As dtsODBC = CType(MyBase.Clone,dtsODBC)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
End Class
