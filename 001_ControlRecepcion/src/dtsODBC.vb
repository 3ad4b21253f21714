' Gives typed read and write access to two report row shapes of a DataSet. Each property or helper
' reaches one DataColumn of the owning typed table through the DataRow indexer and casts the
' stored Object to Integer or String. The detail row caches its typed table in a field set once by
' its constructor, and every accessor looks its column up through that field. Nullable columns
' come with IsXNull/SetXNull pairs: callers test IsXNull before reading the property, because a
' DBNull cell makes a string getter throw StrongTypingException rather than return Nothing. Writes
' go straight to the DataRow, so the table's column types, constraints and row-state tracking all
' apply.
Option Strict Off
Option Explicit On

Partial Public Class dtsODBC
    Inherits Global.System.Data.DataSet
    
    Partial Public Class paControlProduccion_rptRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Returns True when the RAZON_SOCIAL cell of this row holds DBNull. DataRow.IsNull tests
        ''' only for DBNull, so a stored empty or blank text still counts as a value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRAZON_SOCIALNull() As Boolean
            Return Me.IsNull(Me.tablepaControlProduccion_rpt.RAZON_SOCIALColumn)
        End Function
        
        ''' <summary>
        ''' Clears RAZON_SOCIAL by storing Convert.DBNull, the DBNull.Value singleton, which is the
        ''' form IsRAZON_SOCIALNull detects. The write goes through the normal DataRow setter, so
        ''' row state and column-change events follow as for any other value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRAZON_SOCIALNull()
            Me(Me.tablepaControlProduccion_rpt.RAZON_SOCIALColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for this row's Inspector column. The detail row class below has a column of
        ''' the same name, but each row class resolves it through its own table, so the two never
        ''' share a cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsInspectorNull() As Boolean
            Return Me.IsNull(Me.tablepaControlProduccion_rpt.InspectorColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Inspector. If the column's AllowDBNull is False, the DataRow setter
        ''' rejects the value with an exception instead of storing it, so this helper only works on
        ''' columns that accept nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetInspectorNull()
            Me(Me.tablepaControlProduccion_rpt.InspectorColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when Observaciones is DBNull. Because IsNull looks only at the cell, the check
        ''' works whatever data type the column is declared with.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsObservacionesNull() As Boolean
            Return Me.IsNull(Me.tablepaControlProduccion_rpt.ObservacionesColumn)
        End Function
        
        ''' <summary>
        ''' Empties Observaciones by writing Convert.DBNull. A later IsObservacionesNull call on the
        ''' same row returns True until another value is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetObservacionesNull()
            Me(Me.tablepaControlProduccion_rpt.ObservacionesColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Rechazado. Like the other helpers, it reads the current version of the
        ''' cell, so on a row whose state is Deleted the call throws instead of answering.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsRechazadoNull() As Boolean
            Return Me.IsNull(Me.tablepaControlProduccion_rpt.RechazadoColumn)
        End Function
        
        ''' <summary>
        ''' Puts DBNull into Rechazado through the row indexer. If the row is inside BeginEdit, the
        ''' change stays pending until EndEdit or is discarded by CancelEdit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetRechazadoNull()
            Me(Me.tablepaControlProduccion_rpt.RechazadoColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class paControlProduccionDet_rptRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Typed table this row belongs to, set once in the constructor. Every property and null
        ''' helper of this class gets its DataColumn from it, so column lookup is a field access
        ''' rather than a search by name.
        ''' </summary>
        Private tablepaControlProduccionDet_rpt As paControlProduccionDet_rptDataTable
        
        ''' <summary>
        ''' Friend constructor used by the table's row factory. The framework supplies the
        ''' DataRowBuilder when the table creates a row, so outside code gets new detail rows from
        ''' the table, for example through NewRow, not by calling New.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            ' The base constructor must run first, because it attaches the row to its table;
            ' Me.Table is not usable before this call.
            MyBase.New(rb)
            ' CType throws InvalidCastException if the builder's table is not a
            ' paControlProduccionDet_rptDataTable. A detail row therefore only comes into being on
            ' its own table type, and the field below is never left pointing at another table.
            Me.tablepaControlProduccionDet_rpt = CType(Me.Table,paControlProduccionDet_rptDataTable)
        End Sub
        
        ''' <summary>
        ''' Integer key of the detail row. Unlike the string properties, its getter has no Try
        ''' block.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Id() As Integer
            Get
                ' If the Id cell holds DBNull, CType to Integer raises a plain
                ' InvalidCastException here, not StrongTypingException. Code that catches only
                ' StrongTypingException around row reads will not catch it for this column.
                Return CType(Me(Me.tablepaControlProduccionDet_rpt.IdColumn),Integer)
            End Get
            Set
                ' The value is boxed into the Object indexer and the table converts it to the
                ' column's data type. A value the column cannot hold fails at this assignment, not
                ' at a later read.
                Me(Me.tablepaControlProduccionDet_rpt.IdColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' String column read with a DBNull guard. Example: after SetProgramaNull, IsProgramaNull
        ''' returns True and reading Programa throws StrongTypingException naming the column and
        ''' table.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Programa() As String
            Get
                ' CType(DBNull, String) raises InvalidCastException in Visual Basic, and the Catch
                ' below turns that into StrongTypingException.
                Try 
                    Return CType(Me(Me.tablepaControlProduccionDet_rpt.ProgramaColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The original InvalidCastException is passed as the inner exception, so the
                    ' cast failure stays visible to whoever handles the StrongTypingException.
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Programa' de la tabla 'paControlProduccionDet_rpt' es DBNull.", e)
                End Try
            End Get
            Set
                ' Assigns the text as given. To mark the cell as null, call SetProgramaNull;
                ' IsProgramaNull only reports DBNull.
                Me(Me.tablepaControlProduccionDet_rpt.ProgramaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded read as Programa. The two string literals joined by &amp; in the Catch form
        ''' a single message at run time; splitting them across lines changes nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property E_Colgado() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccionDet_rpt.E_ColgadoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'E_Colgado' de la tabla 'paControlProduccionDet_rpt' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccionDet_rpt.E_ColgadoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded string read for E_Horno. Its null state can be tested with IsE_HornoNull and
        ''' cleared with SetE_HornoNull further down.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property E_Horno() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccionDet_rpt.E_HornoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'E_Horno' de la tabla 'paControlProduccionDet_rpt' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccionDet_rpt.E_HornoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Gas_Inicio is typed as String, so whatever the column holds comes back as text. Any
        ''' numeric use needs a conversion by the caller, and that conversion can fail on
        ''' non-numeric text.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Gas_Inicio() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccionDet_rpt.Gas_InicioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Gas_Inicio' de la tabla 'paControlProduccionDet_rpt' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccionDet_rpt.Gas_InicioColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded read of Sup_Turno. A DBNull cell surfaces as StrongTypingException, so callers
        ''' either test IsSup_TurnoNull first or handle that exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sup_Turno() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccionDet_rpt.Sup_TurnoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sup_Turno' de la tabla 'paControlProduccionDet_rpt' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccionDet_rpt.Sup_TurnoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Asis_Desc follows the same get/set pattern. The setter does not trim or validate, so the
        ''' column's own MaxLength and type rules are the only checks on the value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Asis_Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccionDet_rpt.Asis_DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Asis_Desc' de la tabla 'paControlProduccionDet_rpt' es DB"& _ 
                            "Null.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccionDet_rpt.Asis_DescColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Kilogramo is exposed as String, not a number. With Option Strict Off, code such as
        ''' row.Kilogramo * 2 compiles, and the implicit String-to-Double conversion then fails at
        ''' run time when the text is not numeric.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Kilogramo() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccionDet_rpt.KilogramoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Kilogramo' de la tabla 'paControlProduccionDet_rpt' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccionDet_rpt.KilogramoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded read of N_Lote. Its IsN_LoteNull/SetN_LoteNull pair is the last null helper in
        ''' this class.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property N_Lote() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccionDet_rpt.N_LoteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'N_Lote' de la tabla 'paControlProduccionDet_rpt' es DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccionDet_rpt.N_LoteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Alt_Inicial and Alt_Final below are separate string columns. Nothing here relates or
        ''' compares them, so any check between them is up to the caller.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alt_Inicial() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccionDet_rpt.Alt_InicialColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Alt_Inicial' de la tabla 'paControlProduccionDet_rpt' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccionDet_rpt.Alt_InicialColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded read of Alt_Final. A DBNull cell throws StrongTypingException rather than
        ''' yielding an empty string.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Alt_Final() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccionDet_rpt.Alt_FinalColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Alt_Final' de la tabla 'paControlProduccionDet_rpt' es DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccionDet_rpt.Alt_FinalColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' N_Inmer_Horno is read and written as String like the other detail columns. A DBNull
        ''' value becomes StrongTypingException with the cast failure kept as the inner exception.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property N_Inmer_Horno() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccionDet_rpt.N_Inmer_HornoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'N_Inmer_Horno' de la tabla 'paControlProduccionDet_rpt' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccionDet_rpt.N_Inmer_HornoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Doble_Inmersion is a String property, not a Boolean. Callers compare its text
        ''' themselves, and reading it when the cell is DBNull throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Doble_Inmersion() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccionDet_rpt.Doble_InmersionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Doble_Inmersion' de la tabla 'paControlProduccionDet_rpt'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccionDet_rpt.Doble_InmersionColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded read of N_Viga_Cargada. The setter stores the value unchanged through the row
        ''' indexer.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property N_Viga_Cargada() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccionDet_rpt.N_Viga_CargadaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'N_Viga_Cargada' de la tabla 'paControlProduccionDet_rpt' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccionDet_rpt.N_Viga_CargadaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' To read Tierra without risking an exception, test Me.IsNull on the table's TierraColumn
        ''' first. Reading a DBNull cell here throws StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Tierra() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccionDet_rpt.TierraColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Tierra' de la tabla 'paControlProduccionDet_rpt' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccionDet_rpt.TierraColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Same guarded pattern for Mate. The getter relies on the cast failing on DBNull and
        ''' reports any InvalidCastException from that cast as a null-column error.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Mate() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccionDet_rpt.MateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Mate' de la tabla 'paControlProduccionDet_rpt' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccionDet_rpt.MateColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded read of Estano. Writing a value replaces the current version of the cell; the
        ''' original version is kept until AcceptChanges.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Estano() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccionDet_rpt.EstanoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Estano' de la tabla 'paControlProduccionDet_rpt' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccionDet_rpt.EstanoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Aluminio, like the other composition columns, is text. Values are passed through
        ''' unchanged in both directions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Aluminio() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccionDet_rpt.AluminioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Aluminio' de la tabla 'paControlProduccionDet_rpt' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccionDet_rpt.AluminioColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded read of Plomo. A DBNull cell throws StrongTypingException, so test IsNull on
        ''' PlomoColumn first when the value may be absent.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Plomo() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccionDet_rpt.PlomoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Plomo' de la tabla 'paControlProduccionDet_rpt' es DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccionDet_rpt.PlomoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Acido_Clorihidrico uses the same cast-and-rethrow getter. The longer column name only
        ''' changes where the Catch message literal is split.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Acido_Clorihidrico() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccionDet_rpt.Acido_ClorihidricoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Acido_Clorihidrico' de la tabla 'paControlProduccionDet_rp"& _ 
                            "t' es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccionDet_rpt.Acido_ClorihidricoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded read of Desengrasante. Setting it fires the table's column-change events before
        ''' the value is committed to the cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Desengrasante() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccionDet_rpt.DesengrasanteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Desengrasante' de la tabla 'paControlProduccionDet_rpt' e"& _ 
                            "s DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccionDet_rpt.DesengrasanteColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Cloruro_Zinc reads as String and throws StrongTypingException when the cell is DBNull;
        ''' the setter writes the given value straight into the cell.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cloruro_Zinc() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccionDet_rpt.Cloruro_ZincColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cloruro_Zinc' de la tabla 'paControlProduccionDet_rpt' es D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccionDet_rpt.Cloruro_ZincColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Guarded read of Cloruro_Amoniaco. The exception message names both the column and this
        ''' detail table, which tells which of the two report rows failed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Cloruro_Amoniaco() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccionDet_rpt.Cloruro_AmoniacoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Cloruro_Amoniaco' de la tabla 'paControlProduccionDet_rpt'"& _ 
                            " es DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccionDet_rpt.Cloruro_AmoniacoColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Sal_Flux follows the shared pattern: cast to String on read, with InvalidCastException
        ''' rethrown as StrongTypingException, and a direct indexer write on set.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Sal_Flux() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccionDet_rpt.Sal_FluxColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Sal_Flux' de la tabla 'paControlProduccionDet_rpt' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccionDet_rpt.Sal_FluxColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Detail-table Inspector, separate from the Inspector column of
        ''' paControlProduccion_rptRow. Its column comes from tablepaControlProduccionDet_rpt, so
        ''' values set here never show up on the other row type.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Inspector() As String
            Get
                Try 
                    Return CType(Me(Me.tablepaControlProduccionDet_rpt.InspectorColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Inspector' de la tabla 'paControlProduccionDet_rpt' es DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tablepaControlProduccionDet_rpt.InspectorColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns True when Programa is DBNull. This is the check to make before reading the
        ''' Programa property, since that getter throws on DBNull.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsProgramaNull() As Boolean
            Return Me.IsNull(Me.tablepaControlProduccionDet_rpt.ProgramaColumn)
        End Function
        
        ''' <summary>
        ''' Writes Convert.DBNull into Programa. After this call, IsProgramaNull is True and the
        ''' Programa getter throws until a new string is assigned.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetProgramaNull()
            Me(Me.tablepaControlProduccionDet_rpt.ProgramaColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for E_Colgado, checking the same cell that the E_Colgado getter reads.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsE_ColgadoNull() As Boolean
            Return Me.IsNull(Me.tablepaControlProduccionDet_rpt.E_ColgadoColumn)
        End Function
        
        ''' <summary>
        ''' Clears E_Colgado to DBNull through the indexer. Inside BeginEdit, the change is held as
        ''' a proposed value until EndEdit.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetE_ColgadoNull()
            Me(Me.tablepaControlProduccionDet_rpt.E_ColgadoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when E_Horno holds DBNull. Like every IsNull call, it throws on a deleted row,
        ''' because the current version cannot be read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsE_HornoNull() As Boolean
            Return Me.IsNull(Me.tablepaControlProduccionDet_rpt.E_HornoColumn)
        End Function
        
        ''' <summary>
        ''' Sets E_Horno to DBNull. It fails if the column is declared to reject nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetE_HornoNull()
            Me(Me.tablepaControlProduccionDet_rpt.E_HornoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Gas_Inicio. Call it before the property read when the column may be empty.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsGas_InicioNull() As Boolean
            Return Me.IsNull(Me.tablepaControlProduccionDet_rpt.Gas_InicioColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in Gas_Inicio, so IsGas_InicioNull then returns True.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetGas_InicioNull()
            Me(Me.tablepaControlProduccionDet_rpt.Gas_InicioColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when Sup_Turno is DBNull. A stored empty string is a value, not null, and returns
        ''' False.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSup_TurnoNull() As Boolean
            Return Me.IsNull(Me.tablepaControlProduccionDet_rpt.Sup_TurnoColumn)
        End Function
        
        ''' <summary>
        ''' Puts DBNull into Sup_Turno through the same indexer the property setter uses, so
        ''' row-state changes are identical.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSup_TurnoNull()
            Me(Me.tablepaControlProduccionDet_rpt.Sup_TurnoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for Asis_Desc, paired with the guarded getter above.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAsis_DescNull() As Boolean
            Return Me.IsNull(Me.tablepaControlProduccionDet_rpt.Asis_DescColumn)
        End Function
        
        ''' <summary>
        ''' Clears Asis_Desc to DBNull. Reading the Asis_Desc property afterwards throws
        ''' StrongTypingException.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAsis_DescNull()
            Me(Me.tablepaControlProduccionDet_rpt.Asis_DescColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' True when Kilogramo is DBNull. Check this before converting the text to a number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsKilogramoNull() As Boolean
            Return Me.IsNull(Me.tablepaControlProduccionDet_rpt.KilogramoColumn)
        End Function
        
        ''' <summary>
        ''' Sets Kilogramo to DBNull rather than to zero, so later readers can tell a missing weight
        ''' from a stored value.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetKilogramoNull()
            Me(Me.tablepaControlProduccionDet_rpt.KilogramoColumn) = Global.System.Convert.DBNull
        End Sub
        
        ''' <summary>
        ''' Null test for N_Lote, to call before the N_Lote property read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsN_LoteNull() As Boolean
            Return Me.IsNull(Me.tablepaControlProduccionDet_rpt.N_LoteColumn)
        End Function
        
        ''' <summary>
        ''' Stores DBNull in N_Lote. Like the other Set helpers, it goes through the row indexer and
        ''' fails if the column does not allow nulls.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetN_LoteNull()
            Me(Me.tablepaControlProduccionDet_rpt.N_LoteColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
