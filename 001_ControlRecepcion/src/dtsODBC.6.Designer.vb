Partial Public Class dtsODBC
    Inherits Global.System.Data.DataSet
    
    Partial Public Class paControlProduccion_rptDataTable
        Inherits Global.System.Data.TypedTableBase(Of paControlProduccion_rptRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As dtsODBC = New dtsODBC()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "paControlProduccion_rptDataTable"
            type.Attributes.Add(attribute2)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class paControlProduccionDet_rptDataTable
        Inherits Global.System.Data.TypedTableBase(Of paControlProduccionDet_rptRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnPrograma As Global.System.Data.DataColumn
        
        Private columnE_Colgado As Global.System.Data.DataColumn
        
        Private columnE_Horno As Global.System.Data.DataColumn
        
        Private columnGas_Inicio As Global.System.Data.DataColumn
        
        Private columnSup_Turno As Global.System.Data.DataColumn
        
        Private columnAsis_Desc As Global.System.Data.DataColumn
        
        Private columnKilogramo As Global.System.Data.DataColumn
        
        Private columnN_Lote As Global.System.Data.DataColumn
        
        Private columnAlt_Inicial As Global.System.Data.DataColumn
        
        Private columnAlt_Final As Global.System.Data.DataColumn
        
        Private columnN_Inmer_Horno As Global.System.Data.DataColumn
        
        Private columnDoble_Inmersion As Global.System.Data.DataColumn
        
        Private columnN_Viga_Cargada As Global.System.Data.DataColumn
        
        Private columnTierra As Global.System.Data.DataColumn
        
        Private columnMate As Global.System.Data.DataColumn
        
        Private columnEstano As Global.System.Data.DataColumn
        
        Private columnAluminio As Global.System.Data.DataColumn
        
        Private columnPlomo As Global.System.Data.DataColumn
        
        Private columnAcido_Clorihidrico As Global.System.Data.DataColumn
        
        Private columnDesengrasante As Global.System.Data.DataColumn
        
        Private columnCloruro_Zinc As Global.System.Data.DataColumn
        
        Private columnCloruro_Amoniaco As Global.System.Data.DataColumn
        
        Private columnSal_Flux As Global.System.Data.DataColumn
        
        Private columnInspector As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "paControlProduccionDet_rpt"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ProgramaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrograma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property E_ColgadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE_Colgado
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property E_HornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE_Horno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Gas_InicioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGas_Inicio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sup_TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSup_Turno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Asis_DescColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAsis_Desc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KilogramoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKilogramo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property N_LoteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_Lote
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Alt_InicialColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlt_Inicial
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Alt_FinalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlt_Final
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property N_Inmer_HornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_Inmer_Horno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Doble_InmersionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDoble_Inmersion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property N_Viga_CargadaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnN_Viga_Cargada
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TierraColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTierra
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EstanoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEstano
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AluminioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAluminio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PlomoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPlomo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Acido_ClorihidricoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcido_Clorihidrico
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DesengrasanteColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDesengrasante
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cloruro_ZincColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloruro_Zinc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Cloruro_AmoniacoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCloruro_Amoniaco
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sal_FluxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSal_Flux
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property InspectorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInspector
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As paControlProduccionDet_rptRow
            Get
                Return CType(Me.Rows(index),paControlProduccionDet_rptRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event paControlProduccionDet_rptRowChanging As paControlProduccionDet_rptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event paControlProduccionDet_rptRowChanged As paControlProduccionDet_rptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event paControlProduccionDet_rptRowDeleting As paControlProduccionDet_rptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event paControlProduccionDet_rptRowDeleted As paControlProduccionDet_rptRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddpaControlProduccionDet_rptRow(ByVal row As paControlProduccionDet_rptRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddpaControlProduccionDet_rptRow(ByVal Programa As String, ByVal E_Colgado As String, ByVal E_Horno As String, ByVal Gas_Inicio As String, ByVal Sup_Turno As String, ByVal Asis_Desc As String, ByVal Kilogramo As String, ByVal N_Lote As String, ByVal Alt_Inicial As String, ByVal Alt_Final As String, ByVal N_Inmer_Horno As String, ByVal Doble_Inmersion As String, ByVal N_Viga_Cargada As String, ByVal Tierra As String, ByVal Mate As String, ByVal Estano As String, ByVal Aluminio As String, ByVal Plomo As String, ByVal Acido_Clorihidrico As String, ByVal Desengrasante As String, ByVal Cloruro_Zinc As String, ByVal Cloruro_Amoniaco As String, ByVal Sal_Flux As String, ByVal Inspector As String) As paControlProduccionDet_rptRow
            Dim rowpaControlProduccionDet_rptRow As paControlProduccionDet_rptRow = CType(Me.NewRow,paControlProduccionDet_rptRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, Programa, E_Colgado, E_Horno, Gas_Inicio, Sup_Turno, Asis_Desc, Kilogramo, N_Lote, Alt_Inicial, Alt_Final, N_Inmer_Horno, Doble_Inmersion, N_Viga_Cargada, Tierra, Mate, Estano, Aluminio, Plomo, Acido_Clorihidrico, Desengrasante, Cloruro_Zinc, Cloruro_Amoniaco, Sal_Flux, Inspector}
            rowpaControlProduccionDet_rptRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpaControlProduccionDet_rptRow)
            Return rowpaControlProduccionDet_rptRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As paControlProduccionDet_rptDataTable = CType(MyBase.Clone,paControlProduccionDet_rptDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New paControlProduccionDet_rptDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnPrograma = MyBase.Columns("Programa")
            Me.columnE_Colgado = MyBase.Columns("E_Colgado")
            Me.columnE_Horno = MyBase.Columns("E_Horno")
            Me.columnGas_Inicio = MyBase.Columns("Gas_Inicio")
            Me.columnSup_Turno = MyBase.Columns("Sup_Turno")
            Me.columnAsis_Desc = MyBase.Columns("Asis_Desc")
            Me.columnKilogramo = MyBase.Columns("Kilogramo")
            Me.columnN_Lote = MyBase.Columns("N_Lote")
            Me.columnAlt_Inicial = MyBase.Columns("Alt_Inicial")
            Me.columnAlt_Final = MyBase.Columns("Alt_Final")
            Me.columnN_Inmer_Horno = MyBase.Columns("N_Inmer_Horno")
            Me.columnDoble_Inmersion = MyBase.Columns("Doble_Inmersion")
            Me.columnN_Viga_Cargada = MyBase.Columns("N_Viga_Cargada")
            Me.columnTierra = MyBase.Columns("Tierra")
            Me.columnMate = MyBase.Columns("Mate")
            Me.columnEstano = MyBase.Columns("Estano")
            Me.columnAluminio = MyBase.Columns("Aluminio")
            Me.columnPlomo = MyBase.Columns("Plomo")
            Me.columnAcido_Clorihidrico = MyBase.Columns("Acido_Clorihidrico")
            Me.columnDesengrasante = MyBase.Columns("Desengrasante")
            Me.columnCloruro_Zinc = MyBase.Columns("Cloruro_Zinc")
            Me.columnCloruro_Amoniaco = MyBase.Columns("Cloruro_Amoniaco")
            Me.columnSal_Flux = MyBase.Columns("Sal_Flux")
            Me.columnInspector = MyBase.Columns("Inspector")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnPrograma = New Global.System.Data.DataColumn("Programa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrograma)
            Me.columnE_Colgado = New Global.System.Data.DataColumn("E_Colgado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Colgado)
            Me.columnE_Horno = New Global.System.Data.DataColumn("E_Horno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Horno)
            Me.columnGas_Inicio = New Global.System.Data.DataColumn("Gas_Inicio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGas_Inicio)
            Me.columnSup_Turno = New Global.System.Data.DataColumn("Sup_Turno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSup_Turno)
            Me.columnAsis_Desc = New Global.System.Data.DataColumn("Asis_Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAsis_Desc)
            Me.columnKilogramo = New Global.System.Data.DataColumn("Kilogramo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKilogramo)
            Me.columnN_Lote = New Global.System.Data.DataColumn("N_Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_Lote)
            Me.columnAlt_Inicial = New Global.System.Data.DataColumn("Alt_Inicial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlt_Inicial)
            Me.columnAlt_Final = New Global.System.Data.DataColumn("Alt_Final", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlt_Final)
            Me.columnN_Inmer_Horno = New Global.System.Data.DataColumn("N_Inmer_Horno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_Inmer_Horno)
            Me.columnDoble_Inmersion = New Global.System.Data.DataColumn("Doble_Inmersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoble_Inmersion)
            Me.columnN_Viga_Cargada = New Global.System.Data.DataColumn("N_Viga_Cargada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_Viga_Cargada)
            Me.columnTierra = New Global.System.Data.DataColumn("Tierra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTierra)
            Me.columnMate = New Global.System.Data.DataColumn("Mate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMate)
            Me.columnEstano = New Global.System.Data.DataColumn("Estano", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstano)
            Me.columnAluminio = New Global.System.Data.DataColumn("Aluminio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAluminio)
            Me.columnPlomo = New Global.System.Data.DataColumn("Plomo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlomo)
            Me.columnAcido_Clorihidrico = New Global.System.Data.DataColumn("Acido_Clorihidrico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcido_Clorihidrico)
            Me.columnDesengrasante = New Global.System.Data.DataColumn("Desengrasante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesengrasante)
            Me.columnCloruro_Zinc = New Global.System.Data.DataColumn("Cloruro_Zinc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloruro_Zinc)
            Me.columnCloruro_Amoniaco = New Global.System.Data.DataColumn("Cloruro_Amoniaco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloruro_Amoniaco)
            Me.columnSal_Flux = New Global.System.Data.DataColumn("Sal_Flux", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSal_Flux)
            Me.columnInspector = New Global.System.Data.DataColumn("Inspector", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspector)
            Me.columnId.AutoIncrement = true
            Me.columnId.AllowDBNull = false
            Me.columnId.ReadOnly = true
            Me.columnPrograma.MaxLength = 100
            Me.columnE_Colgado.MaxLength = 50
            Me.columnE_Horno.MaxLength = 50
            Me.columnGas_Inicio.MaxLength = 50
            Me.columnSup_Turno.MaxLength = 50
            Me.columnAsis_Desc.MaxLength = 50
            Me.columnKilogramo.MaxLength = 50
            Me.columnN_Lote.MaxLength = 60
            Me.columnAlt_Inicial.MaxLength = 50
            Me.columnAlt_Final.MaxLength = 50
            Me.columnN_Inmer_Horno.MaxLength = 50
            Me.columnDoble_Inmersion.MaxLength = 50
            Me.columnN_Viga_Cargada.MaxLength = 50
            Me.columnTierra.MaxLength = 50
            Me.columnMate.MaxLength = 50
            Me.columnEstano.MaxLength = 50
            Me.columnAluminio.MaxLength = 50
            Me.columnPlomo.MaxLength = 50
            Me.columnAcido_Clorihidrico.MaxLength = 50
            Me.columnDesengrasante.MaxLength = 50
            Me.columnCloruro_Zinc.MaxLength = 50
            Me.columnCloruro_Amoniaco.MaxLength = 50
            Me.columnSal_Flux.MaxLength = 50
            Me.columnInspector.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewpaControlProduccionDet_rptRow() As paControlProduccionDet_rptRow
            Return CType(Me.NewRow,paControlProduccionDet_rptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New paControlProduccionDet_rptRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(paControlProduccionDet_rptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.paControlProduccionDet_rptRowChangedEvent) Is Nothing) Then
                RaiseEvent paControlProduccionDet_rptRowChanged(Me, New paControlProduccionDet_rptRowChangeEvent(CType(e.Row,paControlProduccionDet_rptRow), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
