Partial Public Class dtsODBC
    Inherits Global.System.Data.DataSet
    
    Partial Public Class paReproceso_RptDataTable
        Inherits Global.System.Data.TypedTableBase(Of paReproceso_RptRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddpaReproceso_RptRow(ByVal motivo1 As Boolean, ByVal Cantidad1 As Integer, ByVal motivo2 As Boolean, ByVal Cantidad2 As Integer, ByVal motivo3 As Boolean, ByVal Fecha As Date, ByVal Responsable As String, ByVal Seguimiento3 As Boolean, ByVal Seguimiento2 As Boolean, ByVal Seguimiento1 As Boolean, ByVal Tratamiento5 As Boolean, ByVal Tratamiento4 As Boolean, ByVal Tratamiento3 As Boolean, ByVal Tratamiento2 As Boolean, ByVal Tratamiento1 As Boolean, ByVal motivoOtros As String, ByVal Cantidad9 As Integer, ByVal motivo9 As Boolean, ByVal Cantidad8 As Integer, ByVal motivo8 As Boolean, ByVal Cantidad7 As Integer, ByVal motivo7 As Boolean, ByVal Cantidad6 As Integer, ByVal motivo6 As Boolean, ByVal Cantidad5 As Integer, ByVal motivo5 As Boolean, ByVal Cantidad4 As Integer, ByVal motivo10 As Boolean, ByVal Cantidad10 As Integer, ByVal motivo11 As Boolean, ByVal Cantidad11 As Integer, ByVal motivo4 As Boolean, ByVal Cantidad3 As Integer, ByVal Id_Programa As Integer, ByVal Fecha_Doc As Date, ByVal Kilo1 As Double, ByVal Kilo2 As Double, ByVal Kilo3 As Double, ByVal Kilo4 As Double, ByVal Kilo5 As Double, ByVal Kilo6 As Double, ByVal Kilo7 As Double, ByVal Kilo8 As Double, ByVal Kilo9 As Double, ByVal Kilo10 As Double, ByVal Kilo11 As Double, ByVal Producto1 As String, ByVal Producto2 As String, ByVal Producto3 As String, ByVal Producto4 As String, ByVal Producto5 As String, ByVal Producto6 As String, ByVal Producto7 As String, ByVal Producto8 As String, ByVal Producto9 As String, ByVal Producto10 As String, ByVal Producto11 As String, ByVal Nombre_Fantasia As String, ByVal Tratamiento6 As Boolean, ByVal Tratamiento7 As Boolean, ByVal Trat_Descripcion As String, ByVal Observaciones As String) As paReproceso_RptRow
            Dim rowpaReproceso_RptRow As paReproceso_RptRow = CType(Me.NewRow,paReproceso_RptRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, motivo1, Cantidad1, motivo2, Cantidad2, motivo3, Fecha, Responsable, Seguimiento3, Seguimiento2, Seguimiento1, Tratamiento5, Tratamiento4, Tratamiento3, Tratamiento2, Tratamiento1, motivoOtros, Cantidad9, motivo9, Cantidad8, motivo8, Cantidad7, motivo7, Cantidad6, motivo6, Cantidad5, motivo5, Cantidad4, motivo10, Cantidad10, motivo11, Cantidad11, motivo4, Cantidad3, Id_Programa, Fecha_Doc, Kilo1, Kilo2, Kilo3, Kilo4, Kilo5, Kilo6, Kilo7, Kilo8, Kilo9, Kilo10, Kilo11, Producto1, Producto2, Producto3, Producto4, Producto5, Producto6, Producto7, Producto8, Producto9, Producto10, Producto11, Nombre_Fantasia, Tratamiento6, Tratamiento7, Trat_Descripcion, Observaciones}
            rowpaReproceso_RptRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpaReproceso_RptRow)
            Return rowpaReproceso_RptRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As paReproceso_RptDataTable = CType(MyBase.Clone,paReproceso_RptDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New paReproceso_RptDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnid = MyBase.Columns("id")
            Me.columnmotivo1 = MyBase.Columns("motivo1")
            Me.columnCantidad1 = MyBase.Columns("Cantidad1")
            Me.columnmotivo2 = MyBase.Columns("motivo2")
            Me.columnCantidad2 = MyBase.Columns("Cantidad2")
            Me.columnmotivo3 = MyBase.Columns("motivo3")
            Me.columnFecha = MyBase.Columns("Fecha")
            Me.columnResponsable = MyBase.Columns("Responsable")
            Me.columnSeguimiento3 = MyBase.Columns("Seguimiento3")
            Me.columnSeguimiento2 = MyBase.Columns("Seguimiento2")
            Me.columnSeguimiento1 = MyBase.Columns("Seguimiento1")
            Me.columnTratamiento5 = MyBase.Columns("Tratamiento5")
            Me.columnTratamiento4 = MyBase.Columns("Tratamiento4")
            Me.columnTratamiento3 = MyBase.Columns("Tratamiento3")
            Me.columnTratamiento2 = MyBase.Columns("Tratamiento2")
            Me.columnTratamiento1 = MyBase.Columns("Tratamiento1")
            Me.columnmotivoOtros = MyBase.Columns("motivoOtros")
            Me.columnCantidad9 = MyBase.Columns("Cantidad9")
            Me.columnmotivo9 = MyBase.Columns("motivo9")
            Me.columnCantidad8 = MyBase.Columns("Cantidad8")
            Me.columnmotivo8 = MyBase.Columns("motivo8")
            Me.columnCantidad7 = MyBase.Columns("Cantidad7")
            Me.columnmotivo7 = MyBase.Columns("motivo7")
            Me.columnCantidad6 = MyBase.Columns("Cantidad6")
            Me.columnmotivo6 = MyBase.Columns("motivo6")
            Me.columnCantidad5 = MyBase.Columns("Cantidad5")
            Me.columnmotivo5 = MyBase.Columns("motivo5")
            Me.columnCantidad4 = MyBase.Columns("Cantidad4")
            Me.columnmotivo10 = MyBase.Columns("motivo10")
            Me.columnCantidad10 = MyBase.Columns("Cantidad10")
            Me.columnmotivo11 = MyBase.Columns("motivo11")
            Me.columnCantidad11 = MyBase.Columns("Cantidad11")
            Me.columnmotivo4 = MyBase.Columns("motivo4")
            Me.columnCantidad3 = MyBase.Columns("Cantidad3")
            Me.columnId_Programa = MyBase.Columns("Id_Programa")
            Me.columnFecha_Doc = MyBase.Columns("Fecha_Doc")
            Me.columnKilo1 = MyBase.Columns("Kilo1")
            Me.columnKilo2 = MyBase.Columns("Kilo2")
            Me.columnKilo3 = MyBase.Columns("Kilo3")
            Me.columnKilo4 = MyBase.Columns("Kilo4")
            Me.columnKilo5 = MyBase.Columns("Kilo5")
            Me.columnKilo6 = MyBase.Columns("Kilo6")
            Me.columnKilo7 = MyBase.Columns("Kilo7")
            Me.columnKilo8 = MyBase.Columns("Kilo8")
            Me.columnKilo9 = MyBase.Columns("Kilo9")
            Me.columnKilo10 = MyBase.Columns("Kilo10")
            Me.columnKilo11 = MyBase.Columns("Kilo11")
            Me.columnProducto1 = MyBase.Columns("Producto1")
            Me.columnProducto2 = MyBase.Columns("Producto2")
            Me.columnProducto3 = MyBase.Columns("Producto3")
            Me.columnProducto4 = MyBase.Columns("Producto4")
            Me.columnProducto5 = MyBase.Columns("Producto5")
            Me.columnProducto6 = MyBase.Columns("Producto6")
            Me.columnProducto7 = MyBase.Columns("Producto7")
            Me.columnProducto8 = MyBase.Columns("Producto8")
            Me.columnProducto9 = MyBase.Columns("Producto9")
            Me.columnProducto10 = MyBase.Columns("Producto10")
            Me.columnProducto11 = MyBase.Columns("Producto11")
            Me.columnNombre_Fantasia = MyBase.Columns("Nombre_Fantasia")
            Me.columnTratamiento6 = MyBase.Columns("Tratamiento6")
            Me.columnTratamiento7 = MyBase.Columns("Tratamiento7")
            Me.columnTrat_Descripcion = MyBase.Columns("Trat_Descripcion")
            Me.columnObservaciones = MyBase.Columns("Observaciones")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnmotivo1 = New Global.System.Data.DataColumn("motivo1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmotivo1)
            Me.columnCantidad1 = New Global.System.Data.DataColumn("Cantidad1", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad1)
            Me.columnmotivo2 = New Global.System.Data.DataColumn("motivo2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmotivo2)
            Me.columnCantidad2 = New Global.System.Data.DataColumn("Cantidad2", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad2)
            Me.columnmotivo3 = New Global.System.Data.DataColumn("motivo3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmotivo3)
            Me.columnFecha = New Global.System.Data.DataColumn("Fecha", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha)
            Me.columnResponsable = New Global.System.Data.DataColumn("Responsable", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnResponsable)
            Me.columnSeguimiento3 = New Global.System.Data.DataColumn("Seguimiento3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeguimiento3)
            Me.columnSeguimiento2 = New Global.System.Data.DataColumn("Seguimiento2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeguimiento2)
            Me.columnSeguimiento1 = New Global.System.Data.DataColumn("Seguimiento1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeguimiento1)
            Me.columnTratamiento5 = New Global.System.Data.DataColumn("Tratamiento5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTratamiento5)
            Me.columnTratamiento4 = New Global.System.Data.DataColumn("Tratamiento4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTratamiento4)
            Me.columnTratamiento3 = New Global.System.Data.DataColumn("Tratamiento3", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTratamiento3)
            Me.columnTratamiento2 = New Global.System.Data.DataColumn("Tratamiento2", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTratamiento2)
            Me.columnTratamiento1 = New Global.System.Data.DataColumn("Tratamiento1", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTratamiento1)
            Me.columnmotivoOtros = New Global.System.Data.DataColumn("motivoOtros", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmotivoOtros)
            Me.columnCantidad9 = New Global.System.Data.DataColumn("Cantidad9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad9)
            Me.columnmotivo9 = New Global.System.Data.DataColumn("motivo9", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmotivo9)
            Me.columnCantidad8 = New Global.System.Data.DataColumn("Cantidad8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad8)
            Me.columnmotivo8 = New Global.System.Data.DataColumn("motivo8", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmotivo8)
            Me.columnCantidad7 = New Global.System.Data.DataColumn("Cantidad7", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad7)
            Me.columnmotivo7 = New Global.System.Data.DataColumn("motivo7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmotivo7)
            Me.columnCantidad6 = New Global.System.Data.DataColumn("Cantidad6", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad6)
            Me.columnmotivo6 = New Global.System.Data.DataColumn("motivo6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmotivo6)
            Me.columnCantidad5 = New Global.System.Data.DataColumn("Cantidad5", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad5)
            Me.columnmotivo5 = New Global.System.Data.DataColumn("motivo5", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmotivo5)
            Me.columnCantidad4 = New Global.System.Data.DataColumn("Cantidad4", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad4)
            Me.columnmotivo10 = New Global.System.Data.DataColumn("motivo10", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmotivo10)
            Me.columnCantidad10 = New Global.System.Data.DataColumn("Cantidad10", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad10)
            Me.columnmotivo11 = New Global.System.Data.DataColumn("motivo11", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmotivo11)
            Me.columnCantidad11 = New Global.System.Data.DataColumn("Cantidad11", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad11)
            Me.columnmotivo4 = New Global.System.Data.DataColumn("motivo4", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmotivo4)
            Me.columnCantidad3 = New Global.System.Data.DataColumn("Cantidad3", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCantidad3)
            Me.columnId_Programa = New Global.System.Data.DataColumn("Id_Programa", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId_Programa)
            Me.columnFecha_Doc = New Global.System.Data.DataColumn("Fecha_Doc", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFecha_Doc)
            Me.columnKilo1 = New Global.System.Data.DataColumn("Kilo1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKilo1)
            Me.columnKilo2 = New Global.System.Data.DataColumn("Kilo2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKilo2)
            Me.columnKilo3 = New Global.System.Data.DataColumn("Kilo3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKilo3)
            Me.columnKilo4 = New Global.System.Data.DataColumn("Kilo4", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKilo4)
            Me.columnKilo5 = New Global.System.Data.DataColumn("Kilo5", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKilo5)
            Me.columnKilo6 = New Global.System.Data.DataColumn("Kilo6", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKilo6)
            Me.columnKilo7 = New Global.System.Data.DataColumn("Kilo7", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKilo7)
            Me.columnKilo8 = New Global.System.Data.DataColumn("Kilo8", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKilo8)
            Me.columnKilo9 = New Global.System.Data.DataColumn("Kilo9", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKilo9)
            Me.columnKilo10 = New Global.System.Data.DataColumn("Kilo10", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKilo10)
            Me.columnKilo11 = New Global.System.Data.DataColumn("Kilo11", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKilo11)
            Me.columnProducto1 = New Global.System.Data.DataColumn("Producto1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducto1)
            Me.columnProducto2 = New Global.System.Data.DataColumn("Producto2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducto2)
            Me.columnProducto3 = New Global.System.Data.DataColumn("Producto3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducto3)
            Me.columnProducto4 = New Global.System.Data.DataColumn("Producto4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducto4)
            Me.columnProducto5 = New Global.System.Data.DataColumn("Producto5", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducto5)
            Me.columnProducto6 = New Global.System.Data.DataColumn("Producto6", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducto6)
            Me.columnProducto7 = New Global.System.Data.DataColumn("Producto7", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducto7)
            Me.columnProducto8 = New Global.System.Data.DataColumn("Producto8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducto8)
            Me.columnProducto9 = New Global.System.Data.DataColumn("Producto9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducto9)
            Me.columnProducto10 = New Global.System.Data.DataColumn("Producto10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducto10)
            Me.columnProducto11 = New Global.System.Data.DataColumn("Producto11", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProducto11)
            Me.columnNombre_Fantasia = New Global.System.Data.DataColumn("Nombre_Fantasia", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNombre_Fantasia)
            Me.columnTratamiento6 = New Global.System.Data.DataColumn("Tratamiento6", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTratamiento6)
            Me.columnTratamiento7 = New Global.System.Data.DataColumn("Tratamiento7", GetType(Boolean), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTratamiento7)
            Me.columnTrat_Descripcion = New Global.System.Data.DataColumn("Trat_Descripcion", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTrat_Descripcion)
            Me.columnObservaciones = New Global.System.Data.DataColumn("Observaciones", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObservaciones)
            Me.columnid.AutoIncrement = true
            Me.columnid.AllowDBNull = false
            Me.columnid.ReadOnly = true
            Me.columnResponsable.MaxLength = 20
            Me.columnmotivoOtros.MaxLength = 20
            Me.columnId_Programa.AllowDBNull = false
            Me.columnProducto1.MaxLength = 100
            Me.columnProducto2.MaxLength = 100
            Me.columnProducto3.MaxLength = 100
            Me.columnProducto4.MaxLength = 100
            Me.columnProducto5.MaxLength = 100
            Me.columnProducto6.MaxLength = 100
            Me.columnProducto7.MaxLength = 100
            Me.columnProducto8.MaxLength = 100
            Me.columnProducto9.MaxLength = 100
            Me.columnProducto10.MaxLength = 100
            Me.columnProducto11.MaxLength = 100
            Me.columnNombre_Fantasia.MaxLength = 15
            Me.columnTrat_Descripcion.MaxLength = 50
            Me.columnObservaciones.MaxLength = 100
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewpaReproceso_RptRow() As paReproceso_RptRow
            Return CType(Me.NewRow,paReproceso_RptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New paReproceso_RptRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(paReproceso_RptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent paReproceso_RptRowChanged(Me, New paReproceso_RptRowChangeEvent(CType(e.Row,paReproceso_RptRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent paReproceso_RptRowChanging(Me, New paReproceso_RptRowChangeEvent(CType(e.Row,paReproceso_RptRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent paReproceso_RptRowDeleted(Me, New paReproceso_RptRowChangeEvent(CType(e.Row,paReproceso_RptRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent paReproceso_RptRowDeleting(Me, New paReproceso_RptRowChangeEvent(CType(e.Row,paReproceso_RptRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemovepaReproceso_RptRow(ByVal row As paReproceso_RptRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "paReproceso_RptDataTable"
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
    Partial Public Class paControlCalidad_rptDataTable
        Inherits Global.System.Data.TypedTableBase(Of paControlCalidad_rptRow)
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnCOD_COMP As Global.System.Data.DataColumn
        
        Private columnDESCRIPCION As Global.System.Data.DataColumn
        
        Private columnCANTIDAD As Global.System.Data.DataColumn
        
        Private columnCantCol As Global.System.Data.DataColumn
        
        Private columnCantDescol As Global.System.Data.DataColumn
        
        Private columnControl_Calidad As Global.System.Data.DataColumn
        
        Private columnReproceso As Global.System.Data.DataColumn
        
        Private columnKILOS_DESCOL As Global.System.Data.DataColumn
        
        Private columnMerma As Global.System.Data.DataColumn
        
        Private columnTotal_Control As Global.System.Data.DataColumn
        
        Private columnUsuario As Global.System.Data.DataColumn
        
        Private columnMotivoMerma As Global.System.Data.DataColumn
        
        Private columnNombre_Fantasia As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "paControlCalidad_rpt"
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
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event paControlCalidad_rptRowChanging As paControlCalidad_rptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event paControlCalidad_rptRowChanged As paControlCalidad_rptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event paControlCalidad_rptRowDeleting As paControlCalidad_rptRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event paControlCalidad_rptRowDeleted As paControlCalidad_rptRowChangeEventHandler
        
    End Class
    
End Class
