Partial Public Class dtsODBC
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tablepaCliente_Rpt = CType(MyBase.Tables("paCliente_Rpt"),paCliente_RptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaCliente_Rpt) Is Nothing) Then
                Me.tablepaCliente_Rpt.InitVars
            End If
        End If
        Me.tablepaCobradores_Rpt = CType(MyBase.Tables("paCobradores_Rpt"),paCobradores_RptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaCobradores_Rpt) Is Nothing) Then
                Me.tablepaCobradores_Rpt.InitVars
            End If
        End If
        Me.tablepaConsColgado_rpt = CType(MyBase.Tables("paConsColgado_rpt"),paConsColgado_rptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaConsColgado_rpt) Is Nothing) Then
                Me.tablepaConsColgado_rpt.InitVars
            End If
        End If
        Me.tablepaConsDescolgado_rpt = CType(MyBase.Tables("paConsDescolgado_rpt"),paConsDescolgado_rptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaConsDescolgado_rpt) Is Nothing) Then
                Me.tablepaConsDescolgado_rpt.InitVars
            End If
        End If
        Me.tablepaConsOT_rpt = CType(MyBase.Tables("paConsOT_rpt"),paConsOT_rptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaConsOT_rpt) Is Nothing) Then
                Me.tablepaConsOT_rpt.InitVars
            End If
        End If
        Me.tablepaConsPrograma_rpt = CType(MyBase.Tables("paConsPrograma_rpt"),paConsPrograma_rptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaConsPrograma_rpt) Is Nothing) Then
                Me.tablepaConsPrograma_rpt.InitVars
            End If
        End If
        Me.tablepaControlProduccion_rpt = CType(MyBase.Tables("paControlProduccion_rpt"),paControlProduccion_rptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaControlProduccion_rpt) Is Nothing) Then
                Me.tablepaControlProduccion_rpt.InitVars
            End If
        End If
        Me.tablepaControlProduccionDet_rpt = CType(MyBase.Tables("paControlProduccionDet_rpt"),paControlProduccionDet_rptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaControlProduccionDet_rpt) Is Nothing) Then
                Me.tablepaControlProduccionDet_rpt.InitVars
            End If
        End If
        Me.tablepaGuiaCargar_rpt = CType(MyBase.Tables("paGuiaCargar_rpt"),paGuiaCargar_rptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaGuiaCargar_rpt) Is Nothing) Then
                Me.tablepaGuiaCargar_rpt.InitVars
            End If
        End If
        Me.tablepaInformeControlCalidad_Rpt = CType(MyBase.Tables("paInformeControlCalidad_Rpt"),paInformeControlCalidad_RptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaInformeControlCalidad_Rpt) Is Nothing) Then
                Me.tablepaInformeControlCalidad_Rpt.InitVars
            End If
        End If
        Me.tablepaInformeGenerarProceso_Rpt = CType(MyBase.Tables("paInformeGenerarProceso_Rpt"),paInformeGenerarProceso_RptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaInformeGenerarProceso_Rpt) Is Nothing) Then
                Me.tablepaInformeGenerarProceso_Rpt.InitVars
            End If
        End If
        Me.tablepaInformeProcesoColgado_Rpt = CType(MyBase.Tables("paInformeProcesoColgado_Rpt"),paInformeProcesoColgado_RptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaInformeProcesoColgado_Rpt) Is Nothing) Then
                Me.tablepaInformeProcesoColgado_Rpt.InitVars
            End If
        End If
        Me.tablepaInformeProcesoDesColgado_Rpt = CType(MyBase.Tables("paInformeProcesoDesColgado_Rpt"),paInformeProcesoDesColgado_RptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaInformeProcesoDesColgado_Rpt) Is Nothing) Then
                Me.tablepaInformeProcesoDesColgado_Rpt.InitVars
            End If
        End If
        Me.tablepaInformeProduccion_Rpt = CType(MyBase.Tables("paInformeProduccion_Rpt"),paInformeProduccion_RptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaInformeProduccion_Rpt) Is Nothing) Then
                Me.tablepaInformeProduccion_Rpt.InitVars
            End If
        End If
        Me.tablepaListControlCons_rpt = CType(MyBase.Tables("paListControlCons_rpt"),paListControlCons_rptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaListControlCons_rpt) Is Nothing) Then
                Me.tablepaListControlCons_rpt.InitVars
            End If
        End If
        Me.tablepaListControlConsProg_rpt = CType(MyBase.Tables("paListControlConsProg_rpt"),paListControlConsProg_rptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaListControlConsProg_rpt) Is Nothing) Then
                Me.tablepaListControlConsProg_rpt.InitVars
            End If
        End If
        Me.tablepaOrdenTrabajo_Rpt = CType(MyBase.Tables("paOrdenTrabajo_Rpt"),paOrdenTrabajo_RptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaOrdenTrabajo_Rpt) Is Nothing) Then
                Me.tablepaOrdenTrabajo_Rpt.InitVars
            End If
        End If
        Me.tablepaProductos_Rpt = CType(MyBase.Tables("paProductos_Rpt"),paProductos_RptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaProductos_Rpt) Is Nothing) Then
                Me.tablepaProductos_Rpt.InitVars
            End If
        End If
        Me.tablepaProgramaColgado_Rpt = CType(MyBase.Tables("paProgramaColgado_Rpt"),paProgramaColgado_RptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaProgramaColgado_Rpt) Is Nothing) Then
                Me.tablepaProgramaColgado_Rpt.InitVars
            End If
        End If
        Me.tablepaProgramaControlcalidad_rpt = CType(MyBase.Tables("paProgramaControlcalidad_rpt"),paProgramaControlcalidad_rptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaProgramaControlcalidad_rpt) Is Nothing) Then
                Me.tablepaProgramaControlcalidad_rpt.InitVars
            End If
        End If
        Me.tablepaUsuario_Rpt = CType(MyBase.Tables("paUsuario_Rpt"),paUsuario_RptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaUsuario_Rpt) Is Nothing) Then
                Me.tablepaUsuario_Rpt.InitVars
            End If
        End If
        Me.tablepaVendedor_Rpt = CType(MyBase.Tables("paVendedor_Rpt"),paVendedor_RptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaVendedor_Rpt) Is Nothing) Then
                Me.tablepaVendedor_Rpt.InitVars
            End If
        End If
        Me.tablepaServicio_Sel = CType(MyBase.Tables("paServicio_Sel"),paServicio_SelDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaServicio_Sel) Is Nothing) Then
                Me.tablepaServicio_Sel.InitVars
            End If
        End If
        Me.tablepaRegion_Sel = CType(MyBase.Tables("paRegion_Sel"),paRegion_SelDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaRegion_Sel) Is Nothing) Then
                Me.tablepaRegion_Sel.InitVars
            End If
        End If
        Me.tablepaReproceso_Rpt = CType(MyBase.Tables("paReproceso_Rpt"),paReproceso_RptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaReproceso_Rpt) Is Nothing) Then
                Me.tablepaReproceso_Rpt.InitVars
            End If
        End If
        Me.tablepaControlCalidad_rpt = CType(MyBase.Tables("paControlCalidad_rpt"),paControlCalidad_rptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaControlCalidad_rpt) Is Nothing) Then
                Me.tablepaControlCalidad_rpt.InitVars
            End If
        End If
        Me.tablepaGuiaCons_rpt = CType(MyBase.Tables("paGuiaCons_rpt"),paGuiaCons_rptDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepaGuiaCons_rpt) Is Nothing) Then
                Me.tablepaGuiaCons_rpt.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "dtsODBC"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/dtsODBC.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablepaCliente_Rpt = New paCliente_RptDataTable()
        MyBase.Tables.Add(Me.tablepaCliente_Rpt)
        Me.tablepaCobradores_Rpt = New paCobradores_RptDataTable()
        MyBase.Tables.Add(Me.tablepaCobradores_Rpt)
        Me.tablepaConsColgado_rpt = New paConsColgado_rptDataTable()
        MyBase.Tables.Add(Me.tablepaConsColgado_rpt)
        Me.tablepaConsDescolgado_rpt = New paConsDescolgado_rptDataTable()
        MyBase.Tables.Add(Me.tablepaConsDescolgado_rpt)
        Me.tablepaConsOT_rpt = New paConsOT_rptDataTable()
        MyBase.Tables.Add(Me.tablepaConsOT_rpt)
        Me.tablepaConsPrograma_rpt = New paConsPrograma_rptDataTable()
        MyBase.Tables.Add(Me.tablepaConsPrograma_rpt)
        Me.tablepaControlProduccion_rpt = New paControlProduccion_rptDataTable()
        MyBase.Tables.Add(Me.tablepaControlProduccion_rpt)
        Me.tablepaControlProduccionDet_rpt = New paControlProduccionDet_rptDataTable()
        MyBase.Tables.Add(Me.tablepaControlProduccionDet_rpt)
        Me.tablepaGuiaCargar_rpt = New paGuiaCargar_rptDataTable()
        MyBase.Tables.Add(Me.tablepaGuiaCargar_rpt)
        Me.tablepaInformeControlCalidad_Rpt = New paInformeControlCalidad_RptDataTable()
        MyBase.Tables.Add(Me.tablepaInformeControlCalidad_Rpt)
        Me.tablepaInformeGenerarProceso_Rpt = New paInformeGenerarProceso_RptDataTable()
        MyBase.Tables.Add(Me.tablepaInformeGenerarProceso_Rpt)
        Me.tablepaInformeProcesoColgado_Rpt = New paInformeProcesoColgado_RptDataTable()
        MyBase.Tables.Add(Me.tablepaInformeProcesoColgado_Rpt)
        Me.tablepaInformeProcesoDesColgado_Rpt = New paInformeProcesoDesColgado_RptDataTable()
        MyBase.Tables.Add(Me.tablepaInformeProcesoDesColgado_Rpt)
        Me.tablepaInformeProduccion_Rpt = New paInformeProduccion_RptDataTable()
        MyBase.Tables.Add(Me.tablepaInformeProduccion_Rpt)
        Me.tablepaListControlCons_rpt = New paListControlCons_rptDataTable()
        MyBase.Tables.Add(Me.tablepaListControlCons_rpt)
        Me.tablepaListControlConsProg_rpt = New paListControlConsProg_rptDataTable()
        MyBase.Tables.Add(Me.tablepaListControlConsProg_rpt)
        Me.tablepaOrdenTrabajo_Rpt = New paOrdenTrabajo_RptDataTable()
        MyBase.Tables.Add(Me.tablepaOrdenTrabajo_Rpt)
        Me.tablepaProductos_Rpt = New paProductos_RptDataTable()
        MyBase.Tables.Add(Me.tablepaProductos_Rpt)
        Me.tablepaProgramaColgado_Rpt = New paProgramaColgado_RptDataTable()
        MyBase.Tables.Add(Me.tablepaProgramaColgado_Rpt)
        Me.tablepaProgramaControlcalidad_rpt = New paProgramaControlcalidad_rptDataTable()
        MyBase.Tables.Add(Me.tablepaProgramaControlcalidad_rpt)
        Me.tablepaUsuario_Rpt = New paUsuario_RptDataTable()
        MyBase.Tables.Add(Me.tablepaUsuario_Rpt)
        Me.tablepaVendedor_Rpt = New paVendedor_RptDataTable()
        MyBase.Tables.Add(Me.tablepaVendedor_Rpt)
        Me.tablepaServicio_Sel = New paServicio_SelDataTable()
        MyBase.Tables.Add(Me.tablepaServicio_Sel)
        Me.tablepaRegion_Sel = New paRegion_SelDataTable()
        MyBase.Tables.Add(Me.tablepaRegion_Sel)
        Me.tablepaReproceso_Rpt = New paReproceso_RptDataTable()
        MyBase.Tables.Add(Me.tablepaReproceso_Rpt)
        Me.tablepaControlCalidad_rpt = New paControlCalidad_rptDataTable()
        MyBase.Tables.Add(Me.tablepaControlCalidad_rpt)
        Me.tablepaGuiaCons_rpt = New paGuiaCons_rptDataTable()
        MyBase.Tables.Add(Me.tablepaGuiaCons_rpt)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepaCliente_Rpt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepaCobradores_Rpt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepaConsColgado_rpt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepaConsDescolgado_rpt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepaConsOT_rpt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepaConsPrograma_rpt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepaControlProduccion_rpt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepaControlProduccionDet_rpt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepaGuiaCargar_rpt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepaInformeControlCalidad_Rpt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepaInformeGenerarProceso_Rpt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepaInformeProcesoColgado_Rpt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepaInformeProcesoDesColgado_Rpt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepaInformeProduccion_Rpt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepaListControlCons_rpt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepaListControlConsProg_rpt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepaOrdenTrabajo_Rpt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepaProductos_Rpt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepaProgramaColgado_Rpt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepaProgramaControlcalidad_rpt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepaUsuario_Rpt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepaVendedor_Rpt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepaServicio_Sel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepaRegion_Sel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepaReproceso_Rpt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepaControlCalidad_rpt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializepaGuiaCons_rpt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As dtsODBC = New dtsODBC()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                dsSchema.Write(s1)
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    s2.SetLength(0)
                    schema.Write(s2)
                    If (s1.Length = s2.Length) Then
                        s1.Position = 0
                        s2.Position = 0
                        
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        xs.Add(dsSchema)
        Return type
    End Function
End Class
