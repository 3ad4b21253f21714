Option Strict Off
Option Explicit On

Partial Public Class dtsODBC
    Inherits Global.System.Data.DataSet
    
    Partial Public Class paServicio_SelRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDescripcionNull() As Boolean
            Return Me.IsNull(Me.tablepaServicio_Sel.DescripcionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDescripcionNull()
            Me(Me.tablepaServicio_Sel.DescripcionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class paRegion_SelRow
        Inherits Global.System.Data.DataRow
        
        Private tablepaRegion_Sel As paRegion_SelDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepaRegion_Sel = CType(Me.Table,paRegion_SelDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tablepaRegion_Sel.IdColumn),Integer)
            End Get
            Set
                Me(Me.tablepaRegion_Sel.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _Region() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaRegion_Sel.RegionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Region' de la tabla 'paRegion_Sel' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaRegion_Sel.RegionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_RegionNull() As Boolean
            Return Me.IsNull(Me.tablepaRegion_Sel.RegionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_RegionNull()
            Me(Me.tablepaRegion_Sel.RegionColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class paReproceso_RptRow
        Inherits Global.System.Data.DataRow
        
        Private tablepaReproceso_Rpt As paReproceso_RptDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepaReproceso_Rpt = CType(Me.Table,paReproceso_RptDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property id() As Integer
            Get
                Return CType(Me(Me.tablepaReproceso_Rpt.idColumn),Integer)
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property motivo1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.motivo1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'motivo1' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.motivo1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cantidad1() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Cantidad1Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cantidad1' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Cantidad1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property motivo2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.motivo2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'motivo2' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.motivo2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cantidad2() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Cantidad2Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cantidad2' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Cantidad2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property motivo3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.motivo3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'motivo3' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.motivo3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Responsable() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.ResponsableColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Responsable' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.ResponsableColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Seguimiento3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Seguimiento3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Seguimiento3' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Seguimiento3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Seguimiento2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Seguimiento2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Seguimiento2' de la tabla 'paReproceso_Rpt' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Seguimiento2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Seguimiento1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Seguimiento1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Seguimiento1' de la tabla 'paReproceso_Rpt' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Seguimiento1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tratamiento5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Tratamiento5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Tratamiento5' de la tabla 'paReproceso_Rpt' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Tratamiento5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tratamiento4() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Tratamiento4Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Tratamiento4' de la tabla 'paReproceso_Rpt' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Tratamiento4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tratamiento3() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Tratamiento3Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Tratamiento3' de la tabla 'paReproceso_Rpt' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Tratamiento3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tratamiento2() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Tratamiento2Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Tratamiento2' de la tabla 'paReproceso_Rpt' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Tratamiento2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tratamiento1() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Tratamiento1Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Tratamiento1' de la tabla 'paReproceso_Rpt' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Tratamiento1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property motivoOtros() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.motivoOtrosColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'motivoOtros' de la tabla 'paReproceso_Rpt' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.motivoOtrosColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cantidad9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Cantidad9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cantidad9' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Cantidad9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property motivo9() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.motivo9Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'motivo9' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.motivo9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cantidad8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Cantidad8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cantidad8' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Cantidad8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property motivo8() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.motivo8Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'motivo8' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.motivo8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cantidad7() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Cantidad7Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cantidad7' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Cantidad7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property motivo7() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.motivo7Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'motivo7' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.motivo7Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cantidad6() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Cantidad6Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cantidad6' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Cantidad6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property motivo6() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.motivo6Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'motivo6' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.motivo6Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cantidad5() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Cantidad5Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cantidad5' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Cantidad5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property motivo5() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.motivo5Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'motivo5' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.motivo5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cantidad4() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Cantidad4Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cantidad4' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Cantidad4Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property motivo10() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.motivo10Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'motivo10' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.motivo10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cantidad10() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Cantidad10Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cantidad10' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Cantidad10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property motivo11() As Boolean
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.motivo11Column),Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'motivo11' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.motivo11Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cantidad11() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepaReproceso_Rpt.Cantidad11Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cantidad11' de la tabla 'paReproceso_Rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaReproceso_Rpt.Cantidad11Column) = value
            End Set
        End Property
        
    End Class
    
End Class
