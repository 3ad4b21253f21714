Partial Public Class dtsODBC
    Inherits Global.System.Data.DataSet
    
    Partial Public Class paControlProduccion_rptDataTable
        Inherits Global.System.Data.TypedTableBase(Of paControlProduccion_rptRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Sup_TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSup_Turno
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
        Public ReadOnly Property E_HornoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnE_Horno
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
        Public ReadOnly Property ProcesoTurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcesoTurno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ReprocesoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReproceso
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTotal
            End Get
        End Property
        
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
        Public ReadOnly Property FechaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFecha
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTurno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Id_TurnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId_Turno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AlturaIntermediaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAlturaIntermedia
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property vigaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnviga
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property nro_programaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnro_programa
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cod_compColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_comp
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property descripcionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndescripcion
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cantidad_descolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncantidad_descol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property kilo_descolColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnkilo_descol
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RAZON_SOCIALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRAZON_SOCIAL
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ObservacionesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObservaciones
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RechazadoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRechazado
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As paControlProduccion_rptRow
            Get
                Return CType(Me.Rows(index),paControlProduccion_rptRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event paControlProduccion_rptRowChanging As paControlProduccion_rptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event paControlProduccion_rptRowChanged As paControlProduccion_rptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event paControlProduccion_rptRowDeleting As paControlProduccion_rptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event paControlProduccion_rptRowDeleted As paControlProduccion_rptRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddpaControlProduccion_rptRow(ByVal row As paControlProduccion_rptRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddpaControlProduccion_rptRow( _
                    ByVal Sal_Flux As String,  _
                    ByVal Cloruro_Amoniaco As String,  _
                    ByVal Cloruro_Zinc As String,  _
                    ByVal Desengrasante As String,  _
                    ByVal Acido_Clorihidrico As String,  _
                    ByVal Plomo As String,  _
                    ByVal Aluminio As String,  _
                    ByVal Estano As String,  _
                    ByVal Mate As String,  _
                    ByVal Tierra As String,  _
                    ByVal N_Viga_Cargada As String,  _
                    ByVal Doble_Inmersion As String,  _
                    ByVal N_Inmer_Horno As String,  _
                    ByVal Alt_Final As String,  _
                    ByVal Alt_Inicial As String,  _
                    ByVal N_Lote As String,  _
                    ByVal Kilogramo As String,  _
                    ByVal Asis_Desc As String,  _
                    ByVal Sup_Turno As String,  _
                    ByVal Gas_Inicio As String,  _
                    ByVal E_Horno As String,  _
                    ByVal E_Colgado As String,  _
                    ByVal ProcesoTurno As String,  _
                    ByVal Reproceso As String,  _
                    ByVal Total As String,  _
                    ByVal Programa As String,  _
                    ByVal Fecha As Date,  _
                    ByVal Turno As String,  _
                    ByVal Id_Turno As Integer,  _
                    ByVal AlturaIntermedia As String,  _
                    ByVal viga As Integer,  _
                    ByVal nro_programa As Integer,  _
                    ByVal cod_comp As String,  _
                    ByVal descripcion As String,  _
                    ByVal cantidad_descol As Integer,  _
                    ByVal kilo_descol As Double,  _
                    ByVal RAZON_SOCIAL As String,  _
                    ByVal Inspector As String,  _
                    ByVal Observaciones As String,  _
                    ByVal Rechazado As String) As paControlProduccion_rptRow
            Dim rowpaControlProduccion_rptRow As paControlProduccion_rptRow = CType(Me.NewRow,paControlProduccion_rptRow)
            Dim columnValuesArray() As Object = New Object() {Sal_Flux, Cloruro_Amoniaco, Cloruro_Zinc, Desengrasante, Acido_Clorihidrico, Plomo, Aluminio, Estano, Mate, Tierra, N_Viga_Cargada, Doble_Inmersion, N_Inmer_Horno, Alt_Final, Alt_Inicial, N_Lote, Kilogramo, Asis_Desc, Sup_Turno, Gas_Inicio, E_Horno, E_Colgado, ProcesoTurno, Reproceso, Total, Nothing, Programa, Fecha, Turno, Id_Turno, AlturaIntermedia, viga, nro_programa, cod_comp, descripcion, cantidad_descol, kilo_descol, RAZON_SOCIAL, Inspector, Observaciones, Rechazado}
            rowpaControlProduccion_rptRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpaControlProduccion_rptRow)
            Return rowpaControlProduccion_rptRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindById(ByVal Id As Integer) As paControlProduccion_rptRow
            Return CType(Me.Rows.Find(New Object() {Id}),paControlProduccion_rptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As paControlProduccion_rptDataTable = CType(MyBase.Clone,paControlProduccion_rptDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New paControlProduccion_rptDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnSal_Flux = MyBase.Columns("Sal_Flux")
            Me.columnCloruro_Amoniaco = MyBase.Columns("Cloruro_Amoniaco")
            Me.columnCloruro_Zinc = MyBase.Columns("Cloruro_Zinc")
            Me.columnDesengrasante = MyBase.Columns("Desengrasante")
            Me.columnAcido_Clorihidrico = MyBase.Columns("Acido_Clorihidrico")
            Me.columnPlomo = MyBase.Columns("Plomo")
            Me.columnAluminio = MyBase.Columns("Aluminio")
            Me.columnEstano = MyBase.Columns("Estano")
            Me.columnMate = MyBase.Columns("Mate")
            Me.columnTierra = MyBase.Columns("Tierra")
            Me.columnN_Viga_Cargada = MyBase.Columns("N_Viga_Cargada")
            Me.columnDoble_Inmersion = MyBase.Columns("Doble_Inmersion")
            Me.columnN_Inmer_Horno = MyBase.Columns("N_Inmer_Horno")
            Me.columnAlt_Final = MyBase.Columns("Alt_Final")
            Me.columnAlt_Inicial = MyBase.Columns("Alt_Inicial")
            Me.columnN_Lote = MyBase.Columns("N_Lote")
            Me.columnKilogramo = MyBase.Columns("Kilogramo")
            Me.columnAsis_Desc = MyBase.Columns("Asis_Desc")
            Me.columnSup_Turno = MyBase.Columns("Sup_Turno")
            Me.columnGas_Inicio = MyBase.Columns("Gas_Inicio")
            Me.columnE_Horno = MyBase.Columns("E_Horno")
            Me.columnE_Colgado = MyBase.Columns("E_Colgado")
            Me.columnProcesoTurno = MyBase.Columns("ProcesoTurno")
            Me.columnReproceso = MyBase.Columns("Reproceso")
            Me.columnTotal = MyBase.Columns("Total")
            Me.columnId = MyBase.Columns("Id")
            Me.columnPrograma = MyBase.Columns("Programa")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnTurno = MyBase.Columns("Turno")
            Me.columnId_Turno = MyBase.Columns("Id_Turno")
            Me.columnAlturaIntermedia = MyBase.Columns("AlturaIntermedia")
            Me.columnviga = MyBase.Columns("viga")
            Me.columnnro_programa = MyBase.Columns("nro_programa")
            Me.columncod_comp = MyBase.Columns("cod_comp")
            Me.columndescripcion = MyBase.Columns("descripcion")
            Me.columncantidad_descol = MyBase.Columns("cantidad_descol")
            Me.columnkilo_descol = MyBase.Columns("kilo_descol")
            Me.columnRAZON_SOCIAL = MyBase.Columns("RAZON_SOCIAL")
            Me.columnInspector = MyBase.Columns("Inspector")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
            Me.columnRechazado = MyBase.Columns("Rechazado")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSal_Flux = New Global.System.Data.DataColumn("Sal_Flux", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSal_Flux)
            Me.columnCloruro_Amoniaco = New Global.System.Data.DataColumn("Cloruro_Amoniaco", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloruro_Amoniaco)
            Me.columnCloruro_Zinc = New Global.System.Data.DataColumn("Cloruro_Zinc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCloruro_Zinc)
            Me.columnDesengrasante = New Global.System.Data.DataColumn("Desengrasante", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDesengrasante)
            Me.columnAcido_Clorihidrico = New Global.System.Data.DataColumn("Acido_Clorihidrico", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcido_Clorihidrico)
            Me.columnPlomo = New Global.System.Data.DataColumn("Plomo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPlomo)
            Me.columnAluminio = New Global.System.Data.DataColumn("Aluminio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAluminio)
            Me.columnEstano = New Global.System.Data.DataColumn("Estano", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstano)
            Me.columnMate = New Global.System.Data.DataColumn("Mate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMate)
            Me.columnTierra = New Global.System.Data.DataColumn("Tierra", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTierra)
            Me.columnN_Viga_Cargada = New Global.System.Data.DataColumn("N_Viga_Cargada", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_Viga_Cargada)
            Me.columnDoble_Inmersion = New Global.System.Data.DataColumn("Doble_Inmersion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDoble_Inmersion)
            Me.columnN_Inmer_Horno = New Global.System.Data.DataColumn("N_Inmer_Horno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_Inmer_Horno)
            Me.columnAlt_Final = New Global.System.Data.DataColumn("Alt_Final", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlt_Final)
            Me.columnAlt_Inicial = New Global.System.Data.DataColumn("Alt_Inicial", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlt_Inicial)
            Me.columnN_Lote = New Global.System.Data.DataColumn("N_Lote", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnN_Lote)
            Me.columnKilogramo = New Global.System.Data.DataColumn("Kilogramo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKilogramo)
            Me.columnAsis_Desc = New Global.System.Data.DataColumn("Asis_Desc", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAsis_Desc)
            Me.columnSup_Turno = New Global.System.Data.DataColumn("Sup_Turno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSup_Turno)
            Me.columnGas_Inicio = New Global.System.Data.DataColumn("Gas_Inicio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGas_Inicio)
            Me.columnE_Horno = New Global.System.Data.DataColumn("E_Horno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Horno)
            Me.columnE_Colgado = New Global.System.Data.DataColumn("E_Colgado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnE_Colgado)
            Me.columnProcesoTurno = New Global.System.Data.DataColumn("ProcesoTurno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProcesoTurno)
            Me.columnReproceso = New Global.System.Data.DataColumn("Reproceso", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReproceso)
            Me.columnTotal = New Global.System.Data.DataColumn("Total", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTotal)
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnPrograma = New Global.System.Data.DataColumn("Programa", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPrograma)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnTurno = New Global.System.Data.DataColumn("Turno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTurno)
            Me.columnId_Turno = New Global.System.Data.DataColumn("Id_Turno", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Turno)
            Me.columnAlturaIntermedia = New Global.System.Data.DataColumn("AlturaIntermedia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAlturaIntermedia)
            Me.columnviga = New Global.System.Data.DataColumn("viga", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnviga)
            Me.columnnro_programa = New Global.System.Data.DataColumn("nro_programa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnro_programa)
            Me.columncod_comp = New Global.System.Data.DataColumn("cod_comp", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncod_comp)
            Me.columndescripcion = New Global.System.Data.DataColumn("descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndescripcion)
            Me.columncantidad_descol = New Global.System.Data.DataColumn("cantidad_descol", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncantidad_descol)
            Me.columnkilo_descol = New Global.System.Data.DataColumn("kilo_descol", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnkilo_descol)
            Me.columnRAZON_SOCIAL = New Global.System.Data.DataColumn("RAZON_SOCIAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAZON_SOCIAL)
            Me.columnInspector = New Global.System.Data.DataColumn("Inspector", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspector)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnRechazado = New Global.System.Data.DataColumn("Rechazado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRechazado)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnId}, true))
            Me.columnSal_Flux.MaxLength = 50
            Me.columnCloruro_Amoniaco.MaxLength = 50
            Me.columnCloruro_Zinc.MaxLength = 50
            Me.columnDesengrasante.MaxLength = 50
            Me.columnAcido_Clorihidrico.MaxLength = 50
            Me.columnPlomo.MaxLength = 50
            Me.columnAluminio.MaxLength = 50
            Me.columnEstano.MaxLength = 50
            Me.columnMate.MaxLength = 50
            Me.columnTierra.MaxLength = 50
            Me.columnN_Viga_Cargada.MaxLength = 50
            Me.columnDoble_Inmersion.MaxLength = 50
            Me.columnN_Inmer_Horno.MaxLength = 50
            Me.columnAlt_Final.MaxLength = 50
            Me.columnAlt_Inicial.MaxLength = 50
            Me.columnN_Lote.MaxLength = 60
            Me.columnKilogramo.MaxLength = 50
            Me.columnAsis_Desc.MaxLength = 50
            Me.columnSup_Turno.MaxLength = 50
            Me.columnGas_Inicio.MaxLength = 50
            Me.columnE_Horno.MaxLength = 50
            Me.columnE_Colgado.MaxLength = 50
            Me.columnProcesoTurno.MaxLength = 50
            Me.columnReproceso.MaxLength = 50
            Me.columnTotal.MaxLength = 50
            Me.columnId.AutoIncrement = true
            Me.columnId.AllowDBNull = false
            Me.columnId.ReadOnly = true
            Me.columnId.Unique = true
            Me.columnPrograma.MaxLength = 100
            Me.columnTurno.MaxLength = 100
            Me.columnAlturaIntermedia.MaxLength = 50
            Me.columncod_comp.MaxLength = 100
            Me.columndescripcion.MaxLength = 100
            Me.columnRAZON_SOCIAL.MaxLength = 15
            Me.columnInspector.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewpaControlProduccion_rptRow() As paControlProduccion_rptRow
            Return CType(Me.NewRow,paControlProduccion_rptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New paControlProduccion_rptRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(paControlProduccion_rptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent paControlProduccion_rptRowChanged(Me, New paControlProduccion_rptRowChangeEvent(CType(e.Row,paControlProduccion_rptRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent paControlProduccion_rptRowChanging(Me, New paControlProduccion_rptRowChangeEvent(CType(e.Row,paControlProduccion_rptRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent paControlProduccion_rptRowDeleted(Me, New paControlProduccion_rptRowChangeEvent(CType(e.Row,paControlProduccion_rptRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent paControlProduccion_rptRowDeleting(Me, New paControlProduccion_rptRowChangeEvent(CType(e.Row,paControlProduccion_rptRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovepaControlProduccion_rptRow(ByVal row As paControlProduccion_rptRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
