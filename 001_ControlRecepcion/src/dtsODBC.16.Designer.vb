Option Strict Off
Option Explicit On

Partial Public Class dtsODBC
    Inherits Global.System.Data.DataSet
    
    Partial Public Class paGuiaCons_rptDataTable
        Inherits Global.System.Data.TypedTableBase(Of paGuiaCons_rptRow)

        Private columnRUT As Global.System.Data.DataColumn

        Private columnRAZON_SOCIAL As Global.System.Data.DataColumn

        Private columnNRO_GUIA As Global.System.Data.DataColumn

        Private columnFECHA As Global.System.Data.DataColumn

        Private columnDOC_REFERENCIA As Global.System.Data.DataColumn

        Private columnFEC_COMPROMISO As Global.System.Data.DataColumn

        Private columnTOTAL As Global.System.Data.DataColumn

        Private columnEstado As Global.System.Data.DataColumn

        Private columnPendiente As Global.System.Data.DataColumn

        Private columnServicio As Global.System.Data.DataColumn

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event paGuiaCons_rptRowChanging As paGuiaCons_rptRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event paGuiaCons_rptRowChanged As paGuiaCons_rptRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event paGuiaCons_rptRowDeleting As paGuiaCons_rptRowChangeEventHandler

        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Event paGuiaCons_rptRowDeleted As paGuiaCons_rptRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Sub AddpaGuiaCons_rptRow(ByVal row As paGuiaCons_rptRow)
            Me.Rows.Add(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overloads Function AddpaGuiaCons_rptRow(ByVal RUT As String, ByVal RAZON_SOCIAL As String, ByVal NRO_GUIA As Decimal, ByVal FECHA As Date, ByVal DOC_REFERENCIA As Decimal, ByVal FEC_COMPROMISO As Date, ByVal TOTAL As Integer, ByVal Estado As String, ByVal Pendiente As String, ByVal Servicio As String) As paGuiaCons_rptRow
            Dim rowpaGuiaCons_rptRow As paGuiaCons_rptRow = CType(Me.NewRow, paGuiaCons_rptRow)
            Dim columnValuesArray() As Object = New Object() {RUT, RAZON_SOCIAL, NRO_GUIA, FECHA, DOC_REFERENCIA, FEC_COMPROMISO, TOTAL, Estado, Pendiente, Servicio}
            rowpaGuiaCons_rptRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowpaGuiaCons_rptRow)
            Return rowpaGuiaCons_rptRow
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As paGuiaCons_rptDataTable = CType(MyBase.Clone, paGuiaCons_rptDataTable)
            cln.InitVars()
            Return cln
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New paGuiaCons_rptDataTable()
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub InitVars()
            Me.columnRUT = MyBase.Columns("RUT")
            Me.columnRAZON_SOCIAL = MyBase.Columns("RAZON_SOCIAL")
            Me.columnNRO_GUIA = MyBase.Columns("NRO_GUIA")
            Me.columnFECHA = MyBase.Columns("FECHA")
            Me.columnDOC_REFERENCIA = MyBase.Columns("DOC_REFERENCIA")
            Me.columnFEC_COMPROMISO = MyBase.Columns("FEC_COMPROMISO")
            Me.columnTOTAL = MyBase.Columns("TOTAL")
            Me.columnEstado = MyBase.Columns("Estado")
            Me.columnPendiente = MyBase.Columns("Pendiente")
            Me.columnServicio = MyBase.Columns("Servicio")
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Private Sub InitClass()
            Me.columnRUT = New Global.System.Data.DataColumn("RUT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRUT)
            Me.columnRAZON_SOCIAL = New Global.System.Data.DataColumn("RAZON_SOCIAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRAZON_SOCIAL)
            Me.columnNRO_GUIA = New Global.System.Data.DataColumn("NRO_GUIA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNRO_GUIA)
            Me.columnFECHA = New Global.System.Data.DataColumn("FECHA", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFECHA)
            Me.columnDOC_REFERENCIA = New Global.System.Data.DataColumn("DOC_REFERENCIA", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDOC_REFERENCIA)
            Me.columnFEC_COMPROMISO = New Global.System.Data.DataColumn("FEC_COMPROMISO", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFEC_COMPROMISO)
            Me.columnTOTAL = New Global.System.Data.DataColumn("TOTAL", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTOTAL)
            Me.columnEstado = New Global.System.Data.DataColumn("Estado", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEstado)
            Me.columnPendiente = New Global.System.Data.DataColumn("Pendiente", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPendiente)
            Me.columnServicio = New Global.System.Data.DataColumn("Servicio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnServicio)
            Me.columnRUT.AllowDBNull = False
            Me.columnRUT.MaxLength = 12
            Me.columnRAZON_SOCIAL.MaxLength = 100
            Me.columnNRO_GUIA.AllowDBNull = False
            Me.columnFECHA.AllowDBNull = False
            Me.columnEstado.ReadOnly = True
            Me.columnEstado.MaxLength = 2
            Me.columnPendiente.ReadOnly = True
            Me.columnPendiente.MaxLength = 2
            Me.columnServicio.ReadOnly = True
            Me.columnServicio.MaxLength = 20
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Function NewpaGuiaCons_rptRow() As paGuiaCons_rptRow
            Return CType(Me.NewRow, paGuiaCons_rptRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New paGuiaCons_rptRow(builder)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(paGuiaCons_rptRow)
        End Function

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.paGuiaCons_rptRowChangedEvent) Is Nothing) Then
                RaiseEvent paGuiaCons_rptRowChanged(Me, New paGuiaCons_rptRowChangeEvent(CType(e.Row, paGuiaCons_rptRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.paGuiaCons_rptRowChangingEvent) Is Nothing) Then
                RaiseEvent paGuiaCons_rptRowChanging(Me, New paGuiaCons_rptRowChangeEvent(CType(e.Row, paGuiaCons_rptRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.paGuiaCons_rptRowDeletedEvent) Is Nothing) Then
                RaiseEvent paGuiaCons_rptRowDeleted(Me, New paGuiaCons_rptRowChangeEvent(CType(e.Row, paGuiaCons_rptRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.paGuiaCons_rptRowDeletingEvent) Is Nothing) Then
                RaiseEvent paGuiaCons_rptRowDeleting(Me, New paGuiaCons_rptRowChangeEvent(CType(e.Row, paGuiaCons_rptRow), e.Action))
            End If
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Sub RemovepaGuiaCons_rptRow(ByVal row As paGuiaCons_rptRow)
            Me.Rows.Remove(row)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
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
            attribute2.FixedValue = "paGuiaCons_rptDataTable"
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
                        schema = CType(schemas.Current, Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0

                            Do While ((s1.Position <> s1.Length) _
                                        AndAlso (s1.ReadByte = s2.ReadByte))


                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If

                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close()
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close()
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class

    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class paCliente_RptRow
        Inherits Global.System.Data.DataRow

        Private tablepaCliente_Rpt As paCliente_RptDataTable

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablepaCliente_Rpt = CType(Me.Table, paCliente_RptDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tablepaCliente_Rpt.IDColumn), Integer)
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablepaCliente_Rpt.IDColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property ClieRut() As String
            Get
                Return CType(Me(Me.tablepaCliente_Rpt.ClieRutColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablepaCliente_Rpt.ClieRutColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property RAZON_SOCIAL() As String
            Get
                Try
                    Return CType(Me(Me.tablepaCliente_Rpt.RAZON_SOCIALColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'RAZON_SOCIAL' de la tabla 'paCliente_Rpt' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepaCliente_Rpt.RAZON_SOCIALColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Fecha() As Date
            Get
                Try
                    Return CType(Me(Me.tablepaCliente_Rpt.FechaColumn), Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Fecha' de la tabla 'paCliente_Rpt' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Date)
                Me(Me.tablepaCliente_Rpt.FechaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property DIRECCION() As String
            Get
                Try
                    Return CType(Me(Me.tablepaCliente_Rpt.DIRECCIONColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DIRECCION' de la tabla 'paCliente_Rpt' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepaCliente_Rpt.DIRECCIONColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Ciudad() As String
            Get
                Try
                    Return CType(Me(Me.tablepaCliente_Rpt.CiudadColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Ciudad' de la tabla 'paCliente_Rpt' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepaCliente_Rpt.CiudadColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Comuna() As String
            Get
                Try
                    Return CType(Me(Me.tablepaCliente_Rpt.ComunaColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Comuna' de la tabla 'paCliente_Rpt' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepaCliente_Rpt.ComunaColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property TELEFONO() As String
            Get
                Try
                    Return CType(Me(Me.tablepaCliente_Rpt.TELEFONOColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'TELEFONO' de la tabla 'paCliente_Rpt' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepaCliente_Rpt.TELEFONOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FAX() As String
            Get
                Try
                    Return CType(Me(Me.tablepaCliente_Rpt.FAXColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FAX' de la tabla 'paCliente_Rpt' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepaCliente_Rpt.FAXColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CONTACTO() As String
            Get
                Try
                    Return CType(Me(Me.tablepaCliente_Rpt.CONTACTOColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CONTACTO' de la tabla 'paCliente_Rpt' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepaCliente_Rpt.CONTACTOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FONOCONTACTO() As String
            Get
                Try
                    Return CType(Me(Me.tablepaCliente_Rpt.FONOCONTACTOColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FONOCONTACTO' de la tabla 'paCliente_Rpt' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepaCliente_Rpt.FONOCONTACTOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CONTACTO2() As String
            Get
                Try
                    Return CType(Me(Me.tablepaCliente_Rpt.CONTACTO2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CONTACTO2' de la tabla 'paCliente_Rpt' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepaCliente_Rpt.CONTACTO2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property FONOCONTACTO2() As String
            Get
                Try
                    Return CType(Me(Me.tablepaCliente_Rpt.FONOCONTACTO2Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'FONOCONTACTO2' de la tabla 'paCliente_Rpt' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepaCliente_Rpt.FONOCONTACTO2Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property CODIGO() As String
            Get
                Try
                    Return CType(Me(Me.tablepaCliente_Rpt.CODIGOColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'CODIGO' de la tabla 'paCliente_Rpt' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepaCliente_Rpt.CODIGOColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property P_NORMAL() As Integer
            Get
                Try
                    Return CType(Me(Me.tablepaCliente_Rpt.P_NORMALColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'P_NORMAL' de la tabla 'paCliente_Rpt' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablepaCliente_Rpt.P_NORMALColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property P_EXPRESS() As Integer
            Get
                Try
                    Return CType(Me(Me.tablepaCliente_Rpt.P_EXPRESSColumn), Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'P_EXPRESS' de la tabla 'paCliente_Rpt' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Integer)
                Me(Me.tablepaCliente_Rpt.P_EXPRESSColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Bloqueado() As Boolean
            Get
                Try
                    Return CType(Me(Me.tablepaCliente_Rpt.BloqueadoColumn), Boolean)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Bloqueado' de la tabla 'paCliente_Rpt' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As Boolean)
                Me(Me.tablepaCliente_Rpt.BloqueadoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Motivo() As String
            Get
                Try
                    Return CType(Me(Me.tablepaCliente_Rpt.MotivoColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Motivo' de la tabla 'paCliente_Rpt' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepaCliente_Rpt.MotivoColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property Expr1() As String
            Get
                Try
                    Return CType(Me(Me.tablepaCliente_Rpt.Expr1Column), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'Expr1' de la tabla 'paCliente_Rpt' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepaCliente_Rpt.Expr1Column) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property NombreUsuario() As String
            Get
                Return CType(Me(Me.tablepaCliente_Rpt.NombreUsuarioColumn), String)
            End Get
            Set(ByVal value As String)
                Me(Me.tablepaCliente_Rpt.NombreUsuarioColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")> _
        Public Property DESCRIPCION() As String
            Get
                Try
                    Return CType(Me(Me.tablepaCliente_Rpt.DESCRIPCIONColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("El valor de la columna 'DESCRIPCION' de la tabla 'paCliente_Rpt' es DBNull.", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablepaCliente_Rpt.DESCRIPCIONColumn) = value
            End Set
        End Property

    End Class

End Class
