Option Strict Off
Option Explicit On

Partial Public Class dtsODBC
    Inherits Global.System.Data.DataSet
    
    Partial Public Class paConsPrograma_rptRow
        Inherits Global.System.Data.DataRow
        
        Private tablepaConsPrograma_rpt As paConsPrograma_rptDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetservicioNull()
            Me(Me.tablepaConsPrograma_rpt.servicioColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class paControlProduccion_rptRow
        Inherits Global.System.Data.DataRow
        
        Private tablepaControlProduccion_rpt As paControlProduccion_rptDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepaControlProduccion_rpt = CType(Me.Table,paControlProduccion_rptDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sal_Flux() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.Sal_FluxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sal_Flux' de la tabla 'paControlProduccion_rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.Sal_FluxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cloruro_Amoniaco() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.Cloruro_AmoniacoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cloruro_Amoniaco' de la tabla 'paControlProduccion_rpt' es" & _ 
                            " DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.Cloruro_AmoniacoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cloruro_Zinc() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.Cloruro_ZincColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cloruro_Zinc' de la tabla 'paControlProduccion_rpt' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.Cloruro_ZincColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Desengrasante() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.DesengrasanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Desengrasante' de la tabla 'paControlProduccion_rpt' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.DesengrasanteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Acido_Clorihidrico() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.Acido_ClorihidricoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Acido_Clorihidrico' de la tabla 'paControlProduccion_rpt'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.Acido_ClorihidricoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Plomo() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.PlomoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Plomo' de la tabla 'paControlProduccion_rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.PlomoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aluminio() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.AluminioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Aluminio' de la tabla 'paControlProduccion_rpt' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.AluminioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Estano() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.EstanoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Estano' de la tabla 'paControlProduccion_rpt' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.EstanoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mate() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.MateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Mate' de la tabla 'paControlProduccion_rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.MateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tierra() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.TierraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Tierra' de la tabla 'paControlProduccion_rpt' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.TierraColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property N_Viga_Cargada() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.N_Viga_CargadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'N_Viga_Cargada' de la tabla 'paControlProduccion_rpt' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.N_Viga_CargadaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Doble_Inmersion() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.Doble_InmersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Doble_Inmersion' de la tabla 'paControlProduccion_rpt' es "& _ 
                            "DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.Doble_InmersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property N_Inmer_Horno() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.N_Inmer_HornoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'N_Inmer_Horno' de la tabla 'paControlProduccion_rpt' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.N_Inmer_HornoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alt_Final() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.Alt_FinalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Alt_Final' de la tabla 'paControlProduccion_rpt' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.Alt_FinalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alt_Inicial() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.Alt_InicialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Alt_Inicial' de la tabla 'paControlProduccion_rpt' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.Alt_InicialColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property N_Lote() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.N_LoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'N_Lote' de la tabla 'paControlProduccion_rpt' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.N_LoteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kilogramo() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.KilogramoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Kilogramo' de la tabla 'paControlProduccion_rpt' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.KilogramoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Asis_Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.Asis_DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Asis_Desc' de la tabla 'paControlProduccion_rpt' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.Asis_DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sup_Turno() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.Sup_TurnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sup_Turno' de la tabla 'paControlProduccion_rpt' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.Sup_TurnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gas_Inicio() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.Gas_InicioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Gas_Inicio' de la tabla 'paControlProduccion_rpt' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.Gas_InicioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property E_Horno() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.E_HornoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'E_Horno' de la tabla 'paControlProduccion_rpt' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.E_HornoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property E_Colgado() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.E_ColgadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'E_Colgado' de la tabla 'paControlProduccion_rpt' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.E_ColgadoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ProcesoTurno() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.ProcesoTurnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'ProcesoTurno' de la tabla 'paControlProduccion_rpt' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.ProcesoTurnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Reproceso() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.ReprocesoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Reproceso' de la tabla 'paControlProduccion_rpt' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.ReprocesoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Total() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.TotalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Total' de la tabla 'paControlProduccion_rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.TotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id() As Integer
            Get
                Return CType(Me(Me.tablepaControlProduccion_rpt.IdColumn),Integer)
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Programa() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.ProgramaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Programa' de la tabla 'paControlProduccion_rpt' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.ProgramaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Fecha() As Date
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.FechaColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha' de la tabla 'paControlProduccion_rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.FechaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Turno() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.TurnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Turno' de la tabla 'paControlProduccion_rpt' es DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.TurnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id_Turno() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.Id_TurnoColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Id_Turno' de la tabla 'paControlProduccion_rpt' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.Id_TurnoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AlturaIntermedia() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.AlturaIntermediaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'AlturaIntermedia' de la tabla 'paControlProduccion_rpt' "& _ 
                            "es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.AlturaIntermediaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property viga() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.vigaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'viga' de la tabla 'paControlProduccion_rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.vigaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property nro_programa() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.nro_programaColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'nro_programa' de la tabla 'paControlProduccion_rpt' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.nro_programaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property cod_comp() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.cod_compColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'cod_comp' de la tabla 'paControlProduccion_rpt' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.cod_compColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property descripcion() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccion_rpt.descripcionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'descripcion' de la tabla 'paControlProduccion_rpt' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccion_rpt.descripcionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
