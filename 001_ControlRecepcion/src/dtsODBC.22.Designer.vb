Option Strict Off
Option Explicit On

Partial Public Class dtsODBC
    Inherits Global.System.Data.DataSet
    
    Partial Public Class paReproceso_RptRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property motivo4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.motivo4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'motivo4' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.motivo4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cantidad3() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Cantidad3Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cantidad3' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Cantidad3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Programa() As Integer
            Get
                Return CType(Me(Me.tablepaReproceso_Rpt.Id_ProgramaColumn),Integer)
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Id_ProgramaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fecha_Doc() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Fecha_DocColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha_Doc' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Fecha_DocColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kilo1() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Kilo1Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Kilo1' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Kilo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kilo2() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Kilo2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Kilo2' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Kilo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kilo3() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Kilo3Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Kilo3' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Kilo3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kilo4() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Kilo4Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Kilo4' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Kilo4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kilo5() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Kilo5Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Kilo5' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Kilo5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kilo6() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Kilo6Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Kilo6' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Kilo6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kilo7() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Kilo7Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Kilo7' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Kilo7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kilo8() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Kilo8Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Kilo8' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Kilo8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kilo9() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Kilo9Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Kilo9' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Kilo9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kilo10() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Kilo10Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Kilo10' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Kilo10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kilo11() As Double
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Kilo11Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Kilo11' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Kilo11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Producto1() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Producto1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Producto1' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Producto1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Producto2() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Producto2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Producto2' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Producto2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Producto3() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Producto3Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Producto3' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Producto3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Producto4() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Producto4Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Producto4' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Producto4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Producto5() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Producto5Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Producto5' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Producto5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Producto6() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Producto6Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Producto6' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Producto6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Producto7() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Producto7Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Producto7' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Producto7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Producto8() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Producto8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Producto8' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Producto8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Producto9() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Producto9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Producto9' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Producto9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Producto10() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Producto10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Producto10' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Producto10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Producto11() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Producto11Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Producto11' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Producto11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Nombre_Fantasia() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Nombre_FantasiaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Nombre_Fantasia' de la tabla 'paReproceso_Rpt' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Nombre_FantasiaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tratamiento6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Tratamiento6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Tratamiento6' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Tratamiento6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tratamiento7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Tratamiento7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Tratamiento7' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Tratamiento7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Trat_Descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Trat_DescripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Trat_Descripcion' de la tabla 'paReproceso_Rpt' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Trat_DescripcionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Observaciones() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.ObservacionesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Observaciones' de la tabla 'paReproceso_Rpt' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.ObservacionesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismotivo1Null() As Boolean
            Return Me.IsNull(Me.tablepaReproceso_Rpt.motivo1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmotivo1Null()
            Me(Me.tablepaReproceso_Rpt.motivo1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCantidad1Null() As Boolean
            Return Me.IsNull(Me.tablepaReproceso_Rpt.Cantidad1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCantidad1Null()
            Me(Me.tablepaReproceso_Rpt.Cantidad1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismotivo2Null() As Boolean
            Return Me.IsNull(Me.tablepaReproceso_Rpt.motivo2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmotivo2Null()
            Me(Me.tablepaReproceso_Rpt.motivo2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCantidad2Null() As Boolean
            Return Me.IsNull(Me.tablepaReproceso_Rpt.Cantidad2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCantidad2Null()
            Me(Me.tablepaReproceso_Rpt.Cantidad2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Ismotivo3Null() As Boolean
            Return Me.IsNull(Me.tablepaReproceso_Rpt.motivo3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Setmotivo3Null()
            Me(Me.tablepaReproceso_Rpt.motivo3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsFechaNull() As Boolean
            Return Me.IsNull(Me.tablepaReproceso_Rpt.FechaColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetFechaNull()
            Me(Me.tablepaReproceso_Rpt.FechaColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsResponsableNull() As Boolean
            Return Me.IsNull(Me.tablepaReproceso_Rpt.ResponsableColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetResponsableNull()
            Me(Me.tablepaReproceso_Rpt.ResponsableColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSeguimiento3Null() As Boolean
            Return Me.IsNull(Me.tablepaReproceso_Rpt.Seguimiento3Column)
        End Function
        
    End Class
    
End Class
