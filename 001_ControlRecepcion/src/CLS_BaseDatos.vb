''' <summary>
''' Gathers the application's stored-procedure calls into one class of instance methods. Each
''' database method builds an ODBC command on the connection exposed by clsCarga.sqlConexion and
''' writes the procedure name followed by its arguments as literal text. It then hands the command
''' to clsCarga.sqlCargaDS to get a DataSet or to clsCarga.sqlCargaInt to get an Integer. String
''' arguments usually pass through the private Texto helper, which doubles apostrophes before the
''' value is wrapped in quotes. Integers are written with ToString, and Decimals have their comma
''' swapped for a point so each value stays one SQL number. Failures become a sentinel instead of an
''' exception (Nothing, -1 or 0), and CargarTurno stores its results in two Shared DataSets that
''' every instance sees.
''' </summary>
Public Class CLS_BaseDatos
    ''' <summary>
    ''' Public and Shared, so this field and the dsTurno property read and write the same storage. A
    ''' value loaded through any instance is visible to all instances and to any code that reaches
    ''' the field directly.
    ''' </summary>
    Public Shared ds_Turno As DataSet
    ''' <summary>
    ''' The getter returns the exact DataSet instance last stored and does no checking. The value is
    ''' Nothing until CargarTurno or another caller assigns it.
    ''' </summary>
    Public Shared Property dsTurno() As DataSet
        Get
            Return ds_Turno
        End Get
        Set(ByVal value As DataSet)
            ds_Turno = value
        End Set
    End Property
    ''' <summary>
    ''' Shared in the same way as ds_Turno. CargarTurno fills it from the same Turno selection
    ''' through a separate Seleccion call, so it holds turn rows as well.
    ''' </summary>
    Public Shared ds_Colores As DataSet
    ''' <summary>
    ''' Same pass-through accessor as dsTurno. It writes the shared field, so an assignment from one
    ''' instance replaces the value for every instance.
    ''' </summary>
    Public Shared Property dsColores() As DataSet
        Get
            Return ds_Colores
        End Get
        Set(ByVal value As DataSet)
            ds_Colores = value
        End Set
    End Property

#Region " Selectores "

    ''' <summary>
    ''' Generic reader that joins strVariables(0) through strVariables(intCantParam) into one comma
    ''' list and passes it, with the class name, to clsCarga.Seleccion. intCantParam is the last
    ''' index to use, not a count, and -1 means no arguments, which leaves myParam empty. For
    ''' example, {"7","3"} with 1 yields "7,3", and the same array with 0 yields "7". Elements are
    ''' joined as given, without Texto or quotes, so each must already be in the form the receiving
    ''' routine expects.
    ''' </summary>
    Public Function Seleccion(ByVal strClase As String, ByVal strVariables() As Object, ByVal intCantParam As Integer) As DataSet
        Try
            Dim myParam As String = ""
            ' With -1 no element is read, so callers such as CargarTurno can pass a dummy {""}
            ' array whose content never matters.
            If intCantParam <> -1 Then
                ' If intCantParam reaches or passes the array length, an IndexOutOfRangeException
                ' is raised, and the Catch below turns it into Nothing.
                For i As Integer = 0 To intCantParam
                    ' Only the first element goes in without a leading comma and every later one
                    ' gets one, so the list never starts or ends with a comma.
                    If i = 0 Then
                        myParam += strVariables(i)
                    Else
                        myParam = myParam + "," + strVariables(i)
                    End If
                Next
            End If
            ' Any exception raised inside clsCarga.Seleccion also ends in the Catch below, so
            ' callers see the same Nothing for a bad index and for a failed query.
            Return clsCarga.Seleccion(strClase, myParam)

        Catch ex As Exception
            ' Failure is reported only as Nothing and the exception is dropped, so callers must
            ' test for Nothing before touching Tables.
            Return Nothing
        End Try
    End Function

    ''' <summary>
    ''' Runs paCiudad_Sel with the integer written straight into the text; id 12 gives "paCiudad_Sel
    ''' 12". An Integer's ToString holds only digits and an optional minus sign, so no quoting or
    ''' Texto call is needed.
    ''' </summary>
    Public Function SelCiudad(ByVal id As Integer) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                ' This class never opens or closes the connection; it only attaches the shared
                ' clsCarga.sqlConexion object to each new command.
                .Connection = clsCarga.sqlConexion
                ' The text is a bare procedure name followed by literal arguments, with no CALL
                ' escape and no parameter markers, so the server receives exactly this string.
                .CommandText = "paCiudad_Sel " & id.ToString
            End With
            ' sqlCargaDS executes the prepared command, and its DataSet is handed back to the
            ' caller unchanged.
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            ' As in every selector below, any exception, whether from building the text or from
            ' running it, yields Nothing with no message kept.
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Same pattern as SelCiudad against paComuna_Sel. The id is sent unquoted, so 0 or a negative
    ''' value goes out as is, and the procedure decides what it means.
    ''' </summary>
    Public Function SelComuna(ByVal id As Integer) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paComuna_Sel " & id.ToString
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Takes no arguments, so the command text is only the procedure name. A failure still returns
    ''' Nothing rather than an empty DataSet.
    ''' </summary>
    Public Function SelCondPago() As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paCondPago_Sel"
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' id 4 produces "paCobradores_Sel 4". The procedure name is plural, matching the Ins, Upd and
    ''' Del cobrador methods further down.
    ''' </summary>
    Public Function SelCobrador(ByVal id As Integer) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paCobradores_Sel " & id.ToString
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Takes no arguments. Like the other selectors it returns Nothing on any failure, so callers
    ''' must check before binding the result.
    ''' </summary>
    Public Function SelCondVenta() As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paCondVenta_Sel"
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Id is appended after a single space, so 9 gives "paVendedor_Sel 9"; a negative id keeps its
    ''' minus sign and is sent as is.
    ''' </summary>
    Public Function SelVendedor(ByVal Id As Integer) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paVendedor_Sel " & Id.ToString
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Sends four arguments in this order: filter, business name, blocked flag, seller. Three of
    ''' them are quoted after Texto doubles their apostrophes, but Bloqueado is inserted raw, so the
    ''' caller must pass a ready numeric literal. For example, Filtro "A", Razon_Social "it's",
    ''' Bloqueado "1" and vendedor "" give paCliente_Sel 'A','it''s',1,''.
    ''' </summary>
    Public Function SelCliente(ByVal Filtro As String, ByVal Razon_Social As String, ByVal Bloqueado As String, ByVal vendedor As String) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paCliente_Sel '" & Texto(Filtro) & "','" & Texto(Razon_Social) & "'," & Bloqueado & ",'" & Texto(vendedor) & "'"
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Loads the data for one client by id through paClienteDatos_Sel. Id 42 gives
    ''' "paClienteDatos_Sel 42", and failure returns Nothing.
    ''' </summary>
    Public Function SelClienteIngreso(ByVal Id As Integer) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paClienteDatos_Sel " & Id.ToString
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Passes the code as one quoted literal. Texto keeps an apostrophe inside the code from
    ''' closing the literal early, so "a'b" is sent as 'a''b'.
    ''' </summary>
    Public Function SelClienteValidarCodigo(ByVal Codigo As String) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paClienteValidarCod '" & Texto(Codigo) & "'"
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Sends the filter and the description as two quoted literals, both escaped through Texto.
    ''' </summary>
    Public Function SelProductos(ByVal Filtro As String, ByVal Descripcion As String) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                ' Each argument is appended with a trailing comma and the last comma is cut off
                ' below, so adding an argument only needs one more line of the same shape.
                .CommandText = "paProductos_Sel "
                .CommandText += "'" & Texto(Filtro) & "',"
                .CommandText += "'" & Texto(Descripcion) & "',"
                ' Mid is 1-based, so taking Length - 1 characters from position 1 drops only the
                ' final comma: "paProductos_Sel 'X','Y'," becomes "paProductos_Sel 'X','Y'".
                .CommandText = Mid(.CommandText, 1, .CommandText.Length - 1)

            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Both integers are sent unquoted in the order Llamado, Codigo, so 2 and 15 give
    ''' "paProductosClientes_Sel 2,15".
    ''' </summary>
    Public Function SelProductosClientes(ByVal Llamado As Integer, ByVal Codigo As Integer) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paProductosClientes_Sel " & Llamado.ToString & "," & Codigo.ToString
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Unlike SelProductosClientes, the code here is a String and goes out as a single quoted
    ''' literal after Texto.
    ''' </summary>
    Public Function SelProductosClientes2(ByVal Codigo As String) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paProductosClientes2_Sel '" & Texto(Codigo) & "'"
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Sends the quoted code first and then the unquoted client id, so "ABC" and 42 give
    ''' "paIGuiaClientes_Sel 'ABC',42".
    ''' </summary>
    Public Function SelIGuiaClientes(ByVal Codigo As String, ByVal tmpId_Cliente As Integer) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paIGuiaClientes_Sel '" & Texto(Codigo) & "'," & tmpId_Cliente.ToString
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Takes no arguments. The space after the procedure name leaves the text a bare procedure
    ''' call.
    ''' </summary>
    Public Function SelGuiaValorMaximo() As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paGuiaValorMaximo_Sel "
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Same no-argument shape as SelGuiaValorMaximo, run against paOTMaximo_Sel.
    ''' </summary>
    Public Function SelOTValorMaximo() As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paOTMaximo_Sel "
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' paGuiaProducto_Sel receives the client id as its only argument, even though the method name
    ''' mentions products.
    ''' </summary>
    Public Function SelProdCliente(ByVal Id_Cliente As Integer) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paGuiaProducto_Sel " & Id_Cliente.ToString
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Sends the product id unquoted, so 7 gives "paGuiaNomProducto_Sel 7"; failure returns
    ''' Nothing.
    ''' </summary>
    Public Function SelNomProducto(ByVal Id_Producto As Integer) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paGuiaNomProducto_Sel " & Id_Producto.ToString
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Filtro is appended verbatim, with no Texto and no added quotes, so the caller must build the
    ''' whole argument list itself, quotes and doubled apostrophes included, for example 'A','B',1.
    ''' An empty Filtro calls the procedure with no arguments.
    ''' </summary>
    Public Function SelConsGuia(ByVal Filtro As String) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paGuiaCons_Sel " & Filtro
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Same verbatim-Filtro contract as SelConsGuia: whatever text the caller passes becomes the
    ''' full argument list of paInformeGenerarProceso_Sel.
    ''' </summary>
    Public Function SelInformeGenerarProc(ByVal Filtro As String) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paInformeGenerarProceso_Sel " & Filtro
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Filtro is inserted raw after the procedure name, so its commas and quotes must already match
    ''' paInformeProcesoColgado_Sel's parameters.
    ''' </summary>
    Public Function SelInformeProcCOlgado(ByVal Filtro As String) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paInformeProcesoColgado_Sel " & Filtro
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Same raw-Filtro rule. The caller is responsible for quoting and for doubling apostrophes
    ''' inside any string values.
    ''' </summary>
    Public Function SelInformeProcDesColgado(ByVal Filtro As String) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paInformeProcesoDesColgado_Sel " & Filtro
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Filtro must be a complete argument list for paInformeProduccion_Sel, because this method
    ''' adds nothing around it.
    ''' </summary>
    Public Function SelInformeProd(ByVal Filtro As String) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paInformeProduccion_Sel " & Filtro
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Filtro goes to paInformeControlCalidad_Sel exactly as given. insTmpInformeControlcalidad
    ''' further down takes its Filtro in the same raw form.
    ''' </summary>
    Public Function SelInformeControlCalidad(ByVal Filtro As String) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paInformeControlCalidad_Sel " & Filtro
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' strFiltro becomes the argument text of paAyudaPrograma_Sel unchanged, so an empty string
    ''' calls the procedure with no arguments.
    ''' </summary>
    Public Function SelAyudaPrograma(ByVal strFiltro As String) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paAyudaPrograma_Sel " & strFiltro
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Same raw-filter contract as SelAyudaPrograma, aimed at paAyudaVendedor_Sel.
    ''' </summary>
    Public Function SelAyudaVendedor(ByVal strFiltro As String) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paAyudaVendedor_Sel " & strFiltro
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Same raw-filter contract, aimed at paAyudaCliente_Sel. Any string value inside Filtro must
    ''' carry its own quotes.
    ''' </summary>
    Public Function SelAyudaCliente(ByVal Filtro As String) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paAyudaCliente_Sel " & Filtro
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Sends five arguments. The two order bounds and the two dates are quoted after Texto, and
    ''' estado goes in bare, so "10", "20", 1, "X", "Y" give paConsOT_Sel '10','20',1,'X','Y'. The
    ''' dates travel as strings, so their format is whatever the caller built.
    ''' </summary>
    Public Function SelConsOT(ByVal NotDesde As String, ByVal NotHasta As String, ByVal estado As Integer, ByVal FechaDesde As String, ByVal FechaHasta As String) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paConsOT_Sel '" & Texto(NotDesde) & "','" & Texto(NotHasta) & "'," & estado.ToString & ",'" & Texto(FechaDesde) & "','" & Texto(FechaHasta) & "'"
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Filtro forms the whole argument list of paListControlCons_Sel. InsTmpConsListado writes to
    ''' the matching procedure family with quoted arguments instead.
    ''' </summary>
    Public Function SelConsListado(ByVal Filtro As String) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paListControlCons_Sel " & Filtro
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Filtro is inserted raw and then followed by a comma and the integer difrencia, so Filtro
    ''' must be exactly one complete SQL argument. With Filtro "'A'" and difrencia 3 the text is
    ''' paProgramaColgado_Sel 'A',3, while an empty Filtro leaves the list starting with ",3".
    ''' </summary>
    Public Function SelProgramaColgado(ByVal Filtro As String, ByVal difrencia As Integer) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paProgramaColgado_Sel " & Filtro & "," & difrencia.ToString
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Raw Filtro again. The caller supplies quotes and separators for paListControlConsPrg_Sel.
    ''' </summary>
    Public Function SelConsListadoPrg(ByVal Filtro As String) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paListControlConsPrg_Sel " & Filtro
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Loads one guide by id through paGuiaCargar_Sel. DelGuiaDetLinea further down calls the _Del
    ''' procedure of the same family.
    ''' </summary>
    Public Function SelGuiaCargar(ByVal Id As Integer) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paGuiaCargar_Sel " & Id.ToString
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Rut is quoted after Texto and DocRef follows bare, so "1-9" and 33 give
    ''' "paProcAuxColgado_Sel '1-9',33".
    ''' </summary>
    Public Function SelProcAuxColgado(ByVal Rut As String, ByVal DocRef As Integer) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paProcAuxColgado_Sel '" & Texto(Rut) & "'," & DocRef.ToString
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Id goes unquoted to paOrdenTrabajo_Sel; failure returns Nothing.
    ''' </summary>
    Public Function SelOrdenTrabajo(ByVal Id As Integer) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paOrdenTrabajo_Sel " & Id.ToString
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Same single-integer shape as SelOrdenTrabajo, aimed at paOrdenTrabajoCons_Sel.
    ''' </summary>
    Public Function SelOrdenTrabajoCons(ByVal Id As Integer) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paOrdenTrabajoCons_Sel " & Id.ToString
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Fecha is sent as a quoted string, so the date format is fixed entirely by the caller and
    ''' must be one the server can parse.
    ''' </summary>
    Public Function SelProcDescolgadoViga(ByVal Fecha As String) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paProcDescolgado_Sel '" & Texto(Fecha) & "'"
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Sends the quoted date and then the beam id bare, so "X" and 4 give "paProcDescolgadoGrid_Sel
    ''' 'X',4".
    ''' </summary>
    Public Function SelProcDescolgadoVigaGrilla(ByVal Fecha As String, ByVal Id_Viga As Integer) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paProcDescolgadoGrid_Sel '" & Texto(Fecha) & "'," & Id_Viga.ToString
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Sends one quoted date string; Texto only doubles apostrophes and does not reformat the date.
    ''' </summary>
    Public Function SelProcGuia(ByVal Fecha As String) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paProcGenGuiaGrid_Sel '" & Texto(Fecha) & "'"
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Same quoted-date shape as SelProcGuia, aimed at the detail procedure
    ''' paProcGenGuiaDetGrid_Sel.
    ''' </summary>
    Public Function SelProcGuiaDet(ByVal Fecha As String) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paProcGenGuiaDetGrid_Sel '" & Texto(Fecha) & "'"
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Both dates are passed as quoted strings in start, end order, so their format must already
    ''' suit the server.
    ''' </summary>
    Public Function SelPrograma(ByVal FechaInicio As String, ByVal Fechatermino As String) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paPrograma_Sel '" & Texto(FechaInicio) & "','" & Texto(Fechatermino) & "'"
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Sends one unquoted integer, so 15 gives "paConsPrograma_Sel 15".
    ''' </summary>
    Public Function SelConsPrograma(ByVal intNumero As Integer) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paConsPrograma_Sel " & intNumero.ToString
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Takes no arguments. The command is just the procedure name.
    ''' </summary>
    Public Function SelViga() As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paViga_Sel"
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Takes no arguments; returns Nothing when the call fails.
    ''' </summary>
    Public Function SelMenu() As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paMenu_Sel"
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Takes no arguments; returns Nothing when the call fails.
    ''' </summary>
    Public Function SelUsuario() As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paUsuario_Sel"
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Sends Nro_Programa unquoted; a failed call gives Nothing rather than an empty DataSet.
    ''' </summary>
    Public Function SelControlProduccionDet(ByVal Nro_Programa As Integer) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paControlProduccionDet_Sel " & Nro_Programa.ToString
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Sends Nro_Programa and then Id_Producto, both bare, so 5 and 8 give "paDescolgadodatos_Sel
    ''' 5,8".
    ''' </summary>
    Public Function SelDescolgadoDatos(ByVal Nro_Programa As Integer, ByVal Id_Producto As Integer) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paDescolgadodatos_Sel " & Nro_Programa.ToString & "," & Id_Producto.ToString
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Both values go through Texto and are sent as quoted literals. A password such as a'b is sent
    ''' as 'a''b', so the server still sees exactly two arguments.
    ''' </summary>
    Public Function SelLogin(ByVal Nombre As String, ByVal Password As String) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paLogin_Sel '" & Texto(Nombre) & "','" & Texto(Password) & "'"
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' The procedure receives Id_Programa, Id_Producto, Alarma, id_guia in that order, which
    ''' differs from this method's own parameter order. A call SelAlarma(1, 20, 30, 40) sends
    ''' "paAlarma_Sel 20,30,1,40".
    ''' </summary>
    Public Function SelAlarma(ByVal Alarma As Integer, ByVal Id_Programa As Integer, ByVal Id_Producto As Integer, ByVal id_guia As Integer) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paAlarma_Sel " & Id_Programa.ToString & "," & Id_Producto.ToString & "," & Alarma.ToString & "," & id_guia.ToString
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Sends Nro_Programa unquoted to paControlCalidad_Sel. InsTmpControlCalidad and
    ''' insProgramaControlCalidad take the same single number.
    ''' </summary>
    Public Function SelControlCalidad(ByVal Nro_Programa As Integer) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paControlCalidad_Sel " & Nro_Programa.ToString
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' The double space after the procedure name is still a single separator, so 9 gives a call
    ''' with the one argument 9.
    ''' </summary>
    Public Function SelReproceso(ByVal Nro_Programa As Integer) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paReproceso_Sel  " & Nro_Programa.ToString
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Sends three bare integers in the order Id_Det_Programa, nro_Programa, Id_Cliente, matching
    ''' the method's parameter order.
    ''' </summary>
    Public Function SelReprocesoRechazado(ByVal Id_Det_Programa As Integer, ByVal nro_Programa As Integer, ByVal Id_Cliente As Integer) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paReprocesoRechazado_Sel  " & Id_Det_Programa.ToString & "," & nro_Programa.ToString & "," & Id_Cliente.ToString
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
    ''' <summary>
    ''' Sends a single bare id to paReprocesoCargar_Sel; failure returns Nothing.
    ''' </summary>
    Public Function SelReprocesoCargar(ByVal Id As Integer) As DataSet
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paReprocesoCargar_Sel  " & Id.ToString
            End With
            Return clsCarga.sqlCargaDS(MyOdbc)
        Catch ex As Exception
            Return Nothing
        End Try
    End Function
#End Region

#Region " Insert "

    ''' <summary>
    ''' Writer counterpart of SelConsOT, with the same quoting layout. Here estado is a String
    ''' inserted raw (ToString on a String returns it unchanged), so it must already be a numeric
    ''' literal.
    ''' </summary>
    Public Function InsCons_OT_(ByVal OTDesde As String, ByVal OTHasta As String, ByVal estado As String, ByVal FechaDesde As String, ByVal FechaHasta As String) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paConsOT_rpt_ins '" & Texto(OTDesde) & "','" & Texto(OTHasta) & "'," & estado.ToString & ",'" & Texto(FechaDesde) & "','" & Texto(FechaHasta) & "'"
            End With
            ' sqlCargaInt runs the command and supplies the Integer returned; this class passes it
            ' on without interpreting it.
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            ' -1 is the failure signal used by most writers in this class. The exception itself is
            ' discarded.
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' The argument order is id, quoted name, then the value held in clsParametros.Id_Usuario at
    ''' call time; id 3, name "Sur" and stored user 5 give paRegion_Ins 3,'Sur',5.
    ''' </summary>
    Public Function InsRegion(ByVal nombre As String, ByVal id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paRegion_Ins " & id.ToString & ",'" & Texto(nombre) & "'," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' The text always starts with the literal 2, followed by the quoted name, the region id and
    ''' clsParametros.Id_Usuario. A Nothing nombre throws on ToString, and the Catch maps that to
    ''' -1.
    ''' </summary>
    Public Function InsCiudad(ByVal nombre As String, ByVal id_Region As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paCiudad_Ins " & 2 & ",'" & Texto(nombre.ToString) & "'," & id_Region.ToString & "," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Runs paProcesoDet_Ins even though the method name ends in _Upd. Id_Producto is written
    ''' inside quotes, as '15', while the other numbers are bare, and clsParametros.Id_Usuario
    ''' closes the list.
    ''' </summary>
    Public Function InsProcesoColgadoDet_Upd(ByVal Id_ProcesoEx As Integer, ByVal Id_Producto As Integer, ByVal Cant_Colgado As Integer, ByVal Id_Viga As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paProcesoDet_Ins " & Id_ProcesoEx.ToString & ",'" & Id_Producto.ToString & "'," & Cant_Colgado.ToString & "," & Id_Viga.ToString & "," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends one bare program number to paControlCalidad_Tmp_rpt and returns sqlCargaInt's result,
    ''' or -1 on failure.
    ''' </summary>
    Public Function InsTmpControlCalidad(ByVal Nro_Programa As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paControlCalidad_Tmp_rpt " & Nro_Programa.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends four values: the literal 2, the quoted name, the id parameter, and
    ''' clsParametros.Id_Usuario.
    ''' </summary>
    Public Function InsComuna(ByVal nombre As String, ByVal id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paComuna_Ins " & 2 & ",'" & Texto(nombre) & "'," & id.ToString & "," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends id and then clsParametros.Id_Usuario, both bare, so id 10 with stored user 5 gives
    ''' "paProcesoGuia_Ins 10,5".
    ''' </summary>
    Public Function InsProcGuia(ByVal id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paProcesoGuia_Ins " & id.ToString & "," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' The order sent is id, Id_Prog, Id_GuiaDet, clsParametros.Id_Usuario, the same as the
    ''' parameter order plus the user value at the end.
    ''' </summary>
    Public Function InsProcProgramaDet(ByVal id As Integer, ByVal Id_Prog As Integer, ByVal Id_GuiaDet As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paProcesoProgramaDet_Ins " & id.ToString & "," & Id_Prog.ToString & "," & Id_GuiaDet.ToString & "," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends id, Id_Guia and clsParametros.Id_Usuario as three bare integers.
    ''' </summary>
    Public Function InsProcGuiaDet(ByVal id As Integer, ByVal Id_Guia As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paProcesoGuiaDet_Ins " & id.ToString & "," & Id_Guia.ToString & "," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Same two-value layout as InsProcGuia, aimed at paProcesoPrograma_Ins.
    ''' </summary>
    Public Function InsProcPrograma(ByVal id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paProcesoPrograma_Ins " & id.ToString & "," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends three arguments: the literal 2, the quoted name, and clsParametros.Id_Usuario.
    ''' </summary>
    Public Function InsCondPago(ByVal nombre As String, ByVal id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paCondPago_Ins " & 2 & ",'" & Texto(nombre) & "'," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Same three-argument layout as InsCondPago, aimed at the plural paCobradores_Ins.
    ''' </summary>
    Public Function InsCobrador(ByVal nombre As String, ByVal id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paCobradores_Ins " & 2 & ",'" & Texto(nombre) & "'," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Same three-argument layout as InsCondPago, aimed at paCondVenta_Ins.
    ''' </summary>
    Public Function InsCondVenta(ByVal nombre As String, ByVal id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paCondVenta_Ins " & 2 & ",'" & Texto(nombre) & "'," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Porc is a Decimal whose ToString follows the current culture. Replacing the comma with a
    ''' point keeps it one SQL number, so 2,5 in a comma-decimal culture becomes 2.5 instead of
    ''' splitting into the two arguments 2 and 5.
    ''' </summary>
    Public Function InsVendedor(ByVal nombre As String, ByVal id As Integer, ByVal Codigo As Integer, ByVal Porc As Decimal) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paVendedor_Ins " & 2 & ",'" & Texto(nombre) & "'," & Codigo.ToString & "," & Porc.ToString.Replace(",", ".") & "," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends twenty-four positional arguments. Strings are quoted after Texto, integers go bare,
    ''' the Boolean bloqueado becomes 0 or 1, and clsParametros.Id_Usuario is placed after PExpress,
    ''' ahead of the blocked flag. The server matches them by position, so the order here must
    ''' follow the procedure's parameter list exactly.
    ''' </summary>
    Public Function InsCliente(ByVal CODIGO As String, ByVal id As Integer, ByVal RUT As String, ByVal RAZON_SOCIAL As String, ByVal DIRECCION As String, ByVal COMUNA As Integer, ByVal CIUDAD As Integer, ByVal TELEFONO As String, ByVal FAX As String, ByVal CONTACTO As String, ByVal FONOCONTACTO As String, ByVal CONTACTO2 As String, ByVal FONOCONTACTO2 As String, ByVal COBRADOR As Integer, ByVal VENDEDOR As Integer, ByVal PNormal As Integer, ByVal PExpress As Integer, ByVal bloqueado As Boolean, ByVal motivo As String, ByVal fantasia As String, ByVal Email As String, ByVal CondVenta As Integer, ByVal Giro As String) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                ' IIf evaluates to "0" when bloqueado is False and to "1" otherwise. UpdCliente
                ' produces the same mapping with the test written the other way round.
                .CommandText = "paCliente_Ins " & 2 & ",'" & Texto(CODIGO) & "','" & Texto(RUT) & "','" & Texto(RAZON_SOCIAL) & "','" & Texto(DIRECCION) & "'," & COMUNA.ToString & "," & CIUDAD.ToString & ",'" & Texto(TELEFONO) & "','" & Texto(FAX) & "','" & Texto(CONTACTO) & "','" & Texto(FONOCONTACTO) & "','" & Texto(CONTACTO2) & "','" & Texto(FONOCONTACTO2) & "'," & COBRADOR.ToString & "," & VENDEDOR.ToString & "," & PNormal.ToString & "," & PExpress.ToString & "," & clsParametros.Id_Usuario.ToString & "," & IIf(bloqueado = False, "0", "1") & ",'" & Texto(motivo) & "','" & Texto(fantasia) & "','" & Texto(Email) & "'," & CondVenta.ToString & ",'" & Texto(Giro) & "'"
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Mixes two styles: the name, the ids and the user value are spliced into the text as
    ''' literals, while CodComp is sent through an ODBC parameter.
    ''' </summary>
    Public Function InsProductos(ByVal id_Cliente As Integer, ByVal nombre As String, ByVal id As Integer, ByVal Codigo As Integer, ByVal CodComp As String) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                ' The ? is an ODBC positional marker and the only one in the text, so the single
                ' parameter added next binds to it regardless of its @CodComp name. CodComp
                ' therefore needs no Texto escaping.
                .CommandText = "paProductos_Ins " & 2 & ",'" & Texto(nombre) & "'," & id_Cliente.ToString & "," & Codigo.ToString & ",?," & clsParametros.Id_Usuario.ToString
                ' Declared as VarChar with size 20. The value is bound as data instead of being
                ' written into the command text.
                .Parameters.Add("@CodComp", Odbc.OdbcType.VarChar, 20).Value = CodComp
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' The positional order sent is the literal 2, nombre, FecComp, DocRef, id_Cliente, fecha,
    ''' NroGuia, Cantidad, the user value, Pendiente, which differs from the declared parameter
    ''' order. The two Date values are turned into text by VB's implicit Date-to-String conversion,
    ''' so their format follows the machine's current culture and the server must accept it.
    ''' Pendiente is appended raw and must already be a SQL literal.
    ''' </summary>
    Public Function InsGuia(ByVal NroGuia As Integer, ByVal DocRef As Integer, ByVal FecComp As Date, ByVal fecha As Date, ByVal id_Cliente As Integer, ByVal iD As Integer, ByVal nombre As String, ByVal Cantidad As Integer, ByVal Pendiente As String) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paGuia_Ins " & 2 & ",'" & Texto(nombre) & "','" & FecComp & "'," & DocRef.ToString & "," & id_Cliente.ToString & ",'" & fecha & "'," & NroGuia.ToString & "," & Cantidad.ToString & "," & clsParametros.Id_Usuario.ToString & "," & Pendiente

            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' The order sent is the literal 2, id_Cliente, Id_Guia, Linea, Id_producto, Cantidad, the user
    ''' value, and then the three quoted texts Codigo, Producto, servicio. The iD parameter does not
    ''' take part in the text.
    ''' </summary>
    Public Function InsGuiaDetalle(ByVal Id_Guia As Integer, ByVal Linea As Integer, ByVal Id_producto As Integer, ByVal Cantidad As Integer, ByVal id_Cliente As Integer, ByVal iD As Integer, ByVal Codigo As String, ByVal Producto As String, ByVal servicio As String) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paGuiaDetalle_Ins " & 2 & "," & id_Cliente.ToString & "," & Id_Guia.ToString & "," & Linea.ToString & "," & Id_producto.ToString & "," & Cantidad.ToString & "," & clsParametros.Id_Usuario.ToString & ",'" & Texto(Codigo) & "','" & Texto(Producto) & "','" & Texto(servicio) & "'"
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' F_INICIO and F_TERMINO use Date.ToString, so their text follows the current culture, while
    ''' FECHA is already a String and only passes through Texto. Unlike most writers, a failure here
    ''' shows the exception message before returning -1.
    ''' </summary>
    Public Function InsPrograma(ByVal Id As Integer, ByVal NRO_PROGRAMA As Integer, ByVal F_INICIO As Date, ByVal F_TERMINO As Date, ByVal Turno As Integer, ByVal FECHA As String) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paPrograma_Ins " & 2 & "," & NRO_PROGRAMA.ToString & ",'" & F_INICIO.ToString & "','" & F_TERMINO.ToString & "'," & Turno.ToString & "," & clsParametros.Id_Usuario.ToString & ",'" & Texto(FECHA.ToString) & "'"
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            ' Shows the exception text under the msgMensaje resource title and waits until the
            ' user closes it. The caller still receives only -1.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends fifteen positional arguments, with clsParametros.Id_Usuario placed between
    ''' Fecha_Programa and CantidadCoinciden. CantidadCoinciden is a String inserted raw, so it must
    ''' already be a SQL literal the procedure accepts. The three trailing texts are quoted after
    ''' Texto.
    ''' </summary>
    Public Function InsProgramaDet(ByVal Id As Integer, ByVal Id_PROGRAMA As Integer, ByVal Id_GuiaDet As Integer, ByVal Id_Cliente As Integer, ByVal Id_Producto As Integer, ByVal CANTIDAD As Integer, ByVal Linea As Integer, ByVal Fecha_Programa As String, ByVal CantidadCoinciden As String, ByVal Prioridad As Integer, ByVal Id_Guia As Integer, ByVal Cod_Comp As String, ByVal Descripcion As String, ByVal Comentario As String) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paProgramaDet_Ins " & 2 & "," & Id_PROGRAMA.ToString & "," & Id_GuiaDet.ToString & "," & Id_Cliente.ToString & "," & Id_Producto.ToString & "," & CANTIDAD.ToString & "," & Linea.ToString & ",'" & Texto(Fecha_Programa) & "'," & clsParametros.Id_Usuario.ToString & "," & CantidadCoinciden & "," & Prioridad.ToString & "," & Id_Guia.ToString & ",'" & Texto(Cod_Comp) & "','" & Texto(Descripcion) & "','" & Texto(Comentario) & "'"
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            ' Same message-box reporting as InsPrograma; the user sees the error text and the
            ' caller gets -1.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' nombre is an Integer here and goes unquoted. Descripcion is the only quoted value and comes
    ''' after the user value.
    ''' </summary>
    Public Function InsViga(ByVal nombre As Integer, ByVal id As Integer, ByVal Descripcion As String) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paViga_Ins " & 2 & "," & nombre.ToString & "," & clsParametros.Id_Usuario.ToString & ",'" & Texto(Descripcion) & "'"
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Contraseña is written into the text as a quoted literal after Texto, like the name. The
    ''' order is the literal 2, nombre, Contraseña, the user value, NomUsuario.
    ''' </summary>
    Public Function InsUsuario(ByVal nombre As String, ByVal id As Integer, ByVal Contraseña As String, ByVal NomUsuario As String) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paUsuario_Ins " & 2 & ",'" & Texto(nombre) & "','" & Texto(Contraseña) & "'," & clsParametros.Id_Usuario.ToString & ",'" & Texto(NomUsuario) & "'"
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Each of the four Boolean flags becomes 1 or 0 through IIf. Leer True, Escribir False,
    ''' Modificar False and Eliminar True give 1,0,0,1, followed by clsParametros.Id_Usuario and
    ''' then Id_Menu.
    ''' </summary>
    Public Function InsPrivilegio(ByVal Id_Usuario As Integer, ByVal Id_Formulario As Integer, ByVal Leer As Boolean, ByVal Escribir As Boolean, ByVal Modificar As Boolean, ByVal Eliminar As Boolean, ByVal Id_Menu As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paPrivilegio_Ins " & Id_Usuario.ToString & "," & Id_Formulario.ToString & "," & IIf(Leer = True, "1", "0") & "," & IIf(Escribir = True, "1", "0") & "," & IIf(Modificar = True, "1", "0") & "," & IIf(Eliminar = True, "1", "0") & "," & clsParametros.Id_Usuario.ToString & "," & Id_Menu.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends eighteen positional arguments. clsParametros.Id_Usuario sits eighth, separate from the
    ''' explicit Id_UsuarioCol and IdUsuarioDescol values. kilos and Totalkilos get the
    ''' comma-to-point swap, so 1234,5 becomes 1234.5, and the two dates are caller-formatted
    ''' strings quoted after Texto.
    ''' </summary>
    Public Function InsProcColgado(ByVal id As Integer, ByVal Id_Programa As Integer, ByVal Id_Viga As Integer, ByVal Id_Clientes As Integer, ByVal Id_Producto As Integer, ByVal Cantidad_Col As Integer, ByVal Id_Turno As Integer, ByVal Cantidad_Descol As Integer, ByVal kilos As Decimal, ByVal Id_Guia As Integer, ByVal Id_UsuarioCol As Integer, ByVal FechaCol As String, ByVal IdUsuarioDescol As Integer, ByVal FechaDescol As String, ByVal Totalkilos As Decimal, ByVal Reproceso As Integer, ByVal Motivo As String) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paProcColgado_Ins " & id.ToString & "," & Id_Programa.ToString & "," & Id_Viga.ToString & "," & Id_Clientes.ToString & "," & Id_Producto.ToString & "," & Cantidad_Col.ToString & "," & Id_Turno.ToString & "," & clsParametros.Id_Usuario.ToString & "," & Cantidad_Descol.ToString & "," & kilos.ToString.Replace(",", ".") & "," & Id_Guia.ToString & "," & Id_UsuarioCol.ToString & ",'" & Texto(FechaCol) & "'," & IdUsuarioDescol.ToString & ",'" & Texto(FechaDescol) & "'," & Totalkilos.ToString.Replace(",", ".") & "," & Reproceso.ToString & ",'" & Texto(Motivo) & "'"

            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' After the literal 2, the values follow this method's parameter order from Id_Programa to
    ''' Total, and clsParametros.Id_Usuario is appended last. The four string fields are quoted,
    ''' each Decimal gets the comma-to-point swap (0,75 becomes 0.75), and Integers go bare.
    ''' </summary>
    Public Function InsControlProduccion(ByVal id As Integer, ByVal Id_Programa As Integer, ByVal E_Colgado As String, ByVal E_Horno As String, ByVal Gas_Inicio As Integer, ByVal Sup_Turno As String, ByVal Asis_Desc As String, ByVal Kilogramo As Decimal, ByVal N_Lote As Integer, ByVal Alt_Inicial As Decimal, ByVal Alt_Final As Decimal, ByVal N_Inmer_Horno As Decimal, ByVal Doble_Inmersion As Decimal, ByVal N_Viga_Cargada As Integer, ByVal Tierra As Decimal, ByVal Mate As Decimal, ByVal Estano As Decimal, ByVal Aluminio As Decimal, ByVal Plomo As Decimal, ByVal Acido_Clorihidrico As Decimal, ByVal Desengrasante As Decimal, ByVal Cloruro_Zinc As Decimal, ByVal Cloruro_Amoniaco As Decimal, ByVal Sal_Flux As Decimal, ByVal ProdTurno As Integer, ByVal Reproceso As Integer, ByVal Rechazado As Integer, ByVal Total As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paControlProduccion_Ins " & 2 & "," & Id_Programa.ToString & ",'" & Texto(E_Colgado) & "','" & Texto(E_Horno) & "'," & Gas_Inicio.ToString & ",'" & Texto(Sup_Turno) & "','" & Texto(Asis_Desc) & "'," & Kilogramo.ToString.Replace(",", ".") & "," & N_Lote.ToString & "," & Alt_Inicial.ToString.Replace(",", ".") & "," & Alt_Final.ToString.Replace(",", ".") & "," & N_Inmer_Horno.ToString.Replace(",", ".") & "," & Doble_Inmersion.ToString.Replace(",", ".") & "," & N_Viga_Cargada.ToString & "," & Tierra.ToString.Replace(",", ".") & "," & Mate.ToString.Replace(",", ".") & "," & Estano.ToString.Replace(",", ".") & "," & Aluminio.ToString.Replace(",", ".") & "," & Plomo.ToString.Replace(",", ".") & "," & Acido_Clorihidrico.ToString.Replace(",", ".") & "," & Desengrasante.ToString.Replace(",", ".") & "," & Cloruro_Zinc.ToString.Replace(",", ".") & "," & Cloruro_Amoniaco.ToString.Replace(",", ".") & "," & Sal_Flux.ToString.Replace(",", ".") & "," & ProdTurno.ToString & "," & Reproceso.ToString & "," & Rechazado.ToString & "," & Total.ToString & "," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' The eleven motivo values, the seven Tratamiento values and the three Seguimiento values are
    ''' inserted raw, with no Texto and no quotes, so each must already be a valid SQL literal.
    ''' After them come the quoted Responsable and fecha, clsParametros.Id_Usuario, the eleven kilos
    ''' with the comma-to-point swap, the eleven product ids, the eleven quoted product names,
    ''' Id_Cliente and two quoted texts.
    ''' </summary>
    Public Function InsReproceso(ByVal Id_Detalle_Programa As Integer, ByVal motivo1 As String, ByVal Cantidad1 As Integer, ByVal motivo2 As String, ByVal Cantidad2 As Integer, ByVal motivo3 As String, ByVal Cantidad3 As Integer, ByVal motivo4 As String, ByVal Cantidad4 As Integer, ByVal motivo5 As String, ByVal Cantidad5 As Integer, ByVal motivo6 As String, ByVal Cantidad6 As Integer, ByVal motivo7 As String, ByVal Cantidad7 As Integer, ByVal motivo8 As String, ByVal Cantidad8 As Integer, ByVal motivo9 As String, ByVal Cantidad9 As Integer, ByVal motivo10 As String, ByVal Cantidad10 As Integer, ByVal motivo11 As String, ByVal Cantidad11 As Integer, ByVal Tratamiento1 As String, ByVal Tratamiento2 As String, ByVal Tratamiento3 As String, ByVal Tratamiento4 As String, ByVal Tratamiento5 As String, ByVal Tratamiento6 As String, ByVal Tratamiento7 As String, ByVal Seguimiento1 As String, ByVal Seguimiento2 As String, ByVal Seguimiento3 As String, ByVal Responsable As String, ByVal fecha As String, ByVal Kilo1 As Decimal, ByVal Kilo2 As Decimal, ByVal Kilo3 As Decimal, ByVal Kilo4 As Decimal, ByVal Kilo5 As Decimal, ByVal Kilo6 As Decimal, ByVal Kilo7 As Decimal, ByVal Kilo8 As Decimal, ByVal Kilo9 As Decimal, ByVal Kilo10 As Decimal, ByVal Kilo11 As Decimal, ByVal Id_Producto1 As Integer, ByVal Id_Producto2 As Integer, ByVal Id_Producto3 As Integer, ByVal Id_Producto4 As Integer, ByVal Id_Producto5 As Integer, ByVal Id_Producto6 As Integer, ByVal Id_Producto7 As Integer, ByVal Id_Producto8 As Integer, ByVal Id_Producto9 As Integer, ByVal Id_Producto10 As Integer, ByVal Id_Producto11 As Integer, ByVal Producto1 As String, ByVal Producto2 As String, ByVal Producto3 As String, ByVal Producto4 As String, ByVal Producto5 As String, ByVal Producto6 As String, ByVal Producto7 As String, ByVal Producto8 As String, ByVal Producto9 As String, ByVal Producto10 As String, ByVal Producto11 As String, ByVal Id_Cliente As Integer, ByVal Desc_Trat As String, ByVal Observacion As String) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                ' Id_Producto2 alone among the product ids is written inside quotes. The
                ' positional count must match paReprocesoRechazado_Ins exactly, or the server
                ' rejects the call and this method returns -1.
                .CommandText = "paReprocesoRechazado_Ins " & Id_Detalle_Programa.ToString & "," & motivo1 & "," & Cantidad1.ToString & "," & motivo2.ToString & "," & Cantidad2.ToString & "," & motivo3 & "," & Cantidad3.ToString & "," & motivo4 & "," & Cantidad4.ToString & "," & motivo5 & "," & Cantidad5.ToString & "," & motivo6 & "," & Cantidad6.ToString & "," & motivo7 & "," & Cantidad7.ToString & "," & motivo8 & "," & Cantidad8.ToString & "," & motivo9 & "," & Cantidad9.ToString & "," & motivo10 & "," & Cantidad10.ToString & "," & motivo11 & "," & Cantidad11.ToString & "," & Tratamiento1 & "," & Tratamiento2 & "," & Tratamiento3 & "," & Tratamiento4 & "," & Tratamiento5 & "," & Tratamiento6 & "," & Tratamiento7 & "," & Seguimiento1 & "," & Seguimiento2 & "," & Seguimiento3 & ",'" & Texto(Responsable) & "','" & Texto(fecha) & "'," & clsParametros.Id_Usuario.ToString & "," & Kilo1.ToString.Replace(",", ".") & "," & Kilo2.ToString.Replace(",", ".") & "," & Kilo3.ToString.Replace(",", ".") & "," & Kilo4.ToString.Replace(",", ".") & "," & Kilo5.ToString.Replace(",", ".") & "," & Kilo6.ToString.Replace(",", ".") & "," & Kilo7.ToString.Replace(",", ".") & "," & Kilo8.ToString.Replace(",", ".") & "," & Kilo9.ToString.Replace(",", ".") & "," & Kilo10.ToString.Replace(",", ".") & "," & Kilo11.ToString.Replace(",", ".") & "," & Id_Producto1.ToString & ",'" & Id_Producto2.ToString & "'," & Id_Producto3.ToString & "," & Id_Producto4.ToString & "," & Id_Producto5.ToString & "," & Id_Producto6.ToString & "," & Id_Producto7.ToString & "," & Id_Producto8.ToString & "," & Id_Producto9.ToString & "," & Id_Producto10.ToString & "," & Id_Producto11.ToString & ",'" & Texto(Producto1) & "','" & Texto(Producto2) & "','" & Texto(Producto3) & "','" & Texto(Producto4) & "','" & Texto(Producto5) & "','" & Texto(Producto6) & "','" & Texto(Producto7) & "','" & Texto(Producto8) & "','" & Texto(Producto9) & "','" & Texto(Producto10) & "','" & Texto(Producto11) & "'," & Id_Cliente.ToString & ",'" & Texto(Desc_Trat) & "','" & Texto(Observacion) & "'"
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' The order sent is Id, Id_GUIA, Facturar, FacturarRut, TipoServicio, Contado, Documentado,
    ''' CtaCte, Despachar, Valor_Flete, DireccionFlete, Observacion, the three ValorAd values, the
    ''' user value and Id_Vendedor. This is the parameter order with clsParametros.Id_Usuario
    ''' inserted before the last item.
    ''' </summary>
    Public Function InsOT(ByVal Id As Integer, ByVal Id_GUIA As Integer, ByVal Facturar As String, ByVal FacturarRut As String, ByVal TipoServicio As Integer, ByVal Contado As String, ByVal Documentado As String, ByVal CtaCte As String, ByVal Despachar As Integer, ByVal Valor_Flete As Integer, ByVal DireccionFlete As String, ByVal Observacion As String, ByVal ValorAd1 As Integer, ByVal ValorAd2 As Integer, ByVal ValorAd3 As Integer, ByVal Id_Vendedor As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paOrdenTrabajo_ins " & Id.ToString & "," & Id_GUIA.ToString & ",'" & Texto(Facturar) & "','" & Texto(FacturarRut) & "'," & TipoServicio.ToString & ",'" & Texto(Contado) & "','" & Texto(Documentado) & "','" & Texto(CtaCte) & "'," & Despachar.ToString & "," & Valor_Flete.ToString & ",'" & Texto(DireccionFlete) & "','" & Texto(Observacion) & "'," & ValorAd1.ToString & "," & ValorAd2.ToString & "," & ValorAd3.ToString & "," & clsParametros.Id_Usuario.ToString & "," & Id_Vendedor.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Precio is an Integer, so it goes bare with no decimal handling. clsParametros.Id_Usuario
    ''' follows Prioridad.
    ''' </summary>
    Public Function InsOT_Detalle(ByVal Id As Integer, ByVal Id_OT As Integer, ByVal Precio As Integer, ByVal Prioridad As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paOrdenTrabajoDet_ins " & Id.ToString & "," & Id_OT.ToString & "," & Precio.ToString & "," & Prioridad.ToString & "," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Every filter is quoted after Texto except estado, which is an Integer and goes bare. There
    ''' are ten values, with the date ranges as caller-formatted strings.
    ''' </summary>
    Public Function InsTmpConsListado(ByVal ProgramaDesde As String, ByVal ProgramaHasta As String, ByVal NombreCliente As String, ByVal estado As Integer, ByVal GuiaDesde As String, ByVal GuiaHasta As String, ByVal FechaDesde As String, ByVal FechaHasta As String, ByVal EmisionDesde As String, ByVal EmisionHasta As String) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paListControlCons_Ins '" & Texto(ProgramaDesde) & "','" & Texto(ProgramaHasta) & "','" & Texto(NombreCliente) & "'," & estado.ToString & ",'" & Texto(GuiaDesde) & "','" & Texto(GuiaHasta) & "','" & Texto(FechaDesde) & "','" & Texto(FechaHasta) & "','" & Texto(EmisionDesde) & "','" & Texto(EmisionHasta) & "'"
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            ' Here the Catch returns 0 rather than the -1 most writers use, so a caller must treat
            ' 0 as a possible failure.
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Filtro is appended verbatim as the whole argument list, and failure returns 0.
    ''' </summary>
    Public Function InsTmpConsListadoGuia(ByVal Filtro As String) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paListControlGuia_Ins " & Filtro
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Same raw-Filtro contract and 0 on failure as InsTmpConsListadoGuia, aimed at
    ''' paListControlProg_Ins.
    ''' </summary>
    Public Function InsTmpConsListadoPrograma(ByVal Filtro As String) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paListControlProg_Ins " & Filtro
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Raw Filtro again, sent to paGuiaConsRpt_Ins. Failure returns 0, so the caller cannot tell an
    ''' error from a 0 result.
    ''' </summary>
    Public Function insTmpConsGuia(ByVal Filtro As String) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paGuiaConsRpt_Ins " & Filtro
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Filtro is passed unchanged to paInformeControlCalidad_ins; failure returns 0.
    ''' </summary>
    Public Function insTmpInformeControlcalidad(ByVal Filtro As String) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paInformeControlCalidad_ins " & Filtro
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' Estado is a String inserted raw between numbers, so it must already be a SQL literal.
    ''' MotivoMerma is the only quoted value and comes last, after clsParametros.Id_Usuario.
    ''' </summary>
    Public Function insHistoricoReproceso(ByVal id As Integer, ByVal ControlCalidad As Integer, ByVal reproceso As Integer, ByVal Total_Control As Integer, ByVal merma As Integer, ByVal idGuiadet As Integer, ByVal Estado As String, ByVal Id_producto As Integer, ByVal MotivoMerma As String) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paHistoricoReproceso_Ins " & id.ToString & "," & ControlCalidad.ToString & "," & reproceso.ToString & "," & Total_Control.ToString & "," & merma.ToString & "," & idGuiadet.ToString & "," & Estado & "," & Id_producto.ToString & "," & clsParametros.Id_Usuario.ToString & ",'" & Texto(MotivoMerma) & "'"
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends a single bare program number. This writer returns -1 on failure, unlike the
    ''' temporary-listing writers above.
    ''' </summary>
    Public Function insProgramaControlCalidad(ByVal Nro_Programa As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paProgramaControlCalidad_Ins " & Nro_Programa.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends Id and Id_Programa, bare, in that order, with no user value appended.
    ''' </summary>
    Public Function insProgramaDetalleControlCalidad(ByVal Id As Integer, ByVal Id_Programa As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paProgramaDetControlCalidad_Ins " & Id.ToString & "," & Id_Programa.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
#End Region

#Region " Update "

    ''' <summary>
    ''' The order sent is Id, Id_Producto, Cant_Colgado, Id_Viga, clsParametros.Id_Usuario, and then
    ''' the quoted Cod_Compuesto and Descripcion.
    ''' </summary>
    Public Function UpdProcesoColgadoDet(ByVal Id As Integer, ByVal Id_Producto As Integer, ByVal Cant_Colgado As Integer, ByVal Id_Viga As Integer, ByVal Cod_Compuesto As String, ByVal Descripcion As String) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paProcesoDetColgado_Upd " & Id.ToString & "," & Id_Producto.ToString & "," & Cant_Colgado.ToString & "," & Id_Viga.ToString & "," & clsParametros.Id_Usuario.ToString & ",'" & Texto(Cod_Compuesto) & "','" & Texto(Descripcion) & "'"
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Same layout as InsRegion: id, quoted name, clsParametros.Id_Usuario.
    ''' </summary>
    Public Function UpdRegion(ByVal nombre As String, ByVal id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paRegion_Upd " & id.ToString & ",'" & Texto(nombre) & "'," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Unlike InsCiudad, no region id is sent, only id, quoted name and the user value.
    ''' </summary>
    Public Function UpdCiudad(ByVal nombre As String, ByVal id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paCiudad_Upd " & id.ToString & ",'" & Texto(nombre) & "'," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Same three-value layout as UpdCiudad, aimed at paComuna_Upd.
    ''' </summary>
    Public Function UpdComuna(ByVal nombre As String, ByVal id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paComuna_Upd " & id.ToString & ",'" & Texto(nombre) & "'," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends the real id first, where InsCondPago sends the literal 2, then the quoted name and the
    ''' user value.
    ''' </summary>
    Public Function UpdCondPago(ByVal nombre As String, ByVal id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paCondPago_Upd " & id.ToString & ",'" & Texto(nombre) & "'," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Same layout as UpdCondPago, aimed at paCobradores_Upd.
    ''' </summary>
    Public Function UpdCobrador(ByVal nombre As String, ByVal id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paCobradores_Upd " & id.ToString & ",'" & Texto(nombre) & "'," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Same layout as UpdCondPago, aimed at paCondVenta_Upd.
    ''' </summary>
    Public Function UpdCondVenta(ByVal nombre As String, ByVal id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paCondVenta_Upd " & id.ToString & ",'" & Texto(nombre) & "'," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Porc is a Double here, not a Decimal as in InsVendedor, and Codigo is wrapped in quotes here
    ''' while InsVendedor sends it bare. The comma-to-point swap still applies, so 3,25 becomes
    ''' 3.25.
    ''' </summary>
    Public Function UpdVendedor(ByVal nombre As String, ByVal id As Integer, ByVal Codigo As Integer, ByVal Porc As Double) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paVendedor_Upd " & id.ToString & ",'" & Texto(nombre) & "','" & Codigo.ToString & "'," & Porc.ToString.Replace(",", ".") & "," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Same twenty-four-argument layout as InsCliente, except that the first value is the real id
    ''' instead of the literal 2.
    ''' </summary>
    Public Function UpdCliente(ByVal CODIGO As String, ByVal id As Integer, ByVal RUT As String, ByVal RAZON_SOCIAL As String, ByVal DIRECCION As String, ByVal COMUNA As Integer, ByVal CIUDAD As Integer, ByVal TELEFONO As String, ByVal FAX As String, ByVal CONTACTO As String, ByVal FONOCONTACTO As String, ByVal CONTACTO2 As String, ByVal FONOCONTACTO2 As String, ByVal COBRADOR As Integer, ByVal VENDEDOR As Integer, ByVal PNormal As Integer, ByVal PExpress As Integer, ByVal bloqueado As Boolean, ByVal motivo As String, ByVal fantasia As String, ByVal Email As String, ByVal CondVenta As Integer, ByVal Giro As String) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paCliente_Upd " & id.ToString & ",'" & Texto(CODIGO) & "','" & Texto(RUT) & "','" & Texto(RAZON_SOCIAL) & "','" & Texto(DIRECCION) & "'," & COMUNA.ToString & "," & CIUDAD.ToString & ",'" & Texto(TELEFONO) & "','" & Texto(FAX) & "','" & Texto(CONTACTO) & "','" & Texto(FONOCONTACTO) & "','" & Texto(CONTACTO2) & "','" & Texto(FONOCONTACTO2) & "'," & COBRADOR.ToString & "," & VENDEDOR.ToString & "," & PNormal.ToString & "," & PExpress.ToString & "," & clsParametros.Id_Usuario.ToString & "," & IIf(bloqueado = True, "1", "0") & ",'" & Texto(motivo) & "','" & Texto(fantasia) & "','" & Texto(Email) & "'," & CondVenta.ToString & ",'" & Texto(Giro) & "'"

            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Unlike InsProductos, CodComp is spliced in as a quoted literal via Texto rather than bound
    ''' through a ? parameter. The real id leads the list.
    ''' </summary>
    Public Function UpdProductos(ByVal id_Cliente As Integer, ByVal nombre As String, ByVal id As Integer, ByVal Codigo As Integer, ByVal CodComp As String) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paProductos_Upd " & id.ToString & ",'" & Texto(nombre) & "'," & id_Cliente.ToString & "," & Codigo.ToString & ",'" & Texto(CodComp) & "'," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' iva is a String, so the VB Replace function swaps commas for points directly, turning "19,5"
    ''' into 19.5. It goes unquoted before CantidadGuia even though the parameters are declared in
    ''' the opposite order.
    ''' </summary>
    Public Function UpdParametros(ByVal CantidadGuia As Integer, ByVal iva As String) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paParametros_Upd " & Replace(iva, ",", ".") & "," & CantidadGuia.ToString & "," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends id, Id_Programa, Id_guia, Linea, the user value, Operacion, which reverses the first
    ''' four parameters as declared.
    ''' </summary>
    Public Function UpdConsPrograma(ByVal Linea As Integer, ByVal Id_guia As Integer, ByVal Id_Programa As Integer, ByVal id As Integer, ByVal Operacion As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paConsPrograma_Upd " & id.ToString & "," & Id_Programa.ToString & "," & Id_guia.ToString & "," & Linea.ToString & "," & clsParametros.Id_Usuario.ToString & "," & Operacion.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            ' This updater returns 0 on failure, not -1, in line with the temporary-listing
            ' writers.
            Return 0
        End Try
    End Function
    ''' <summary>
    ''' nombre is an Integer and goes bare. The quoted Descripcion closes the list after the user
    ''' value.
    ''' </summary>
    Public Function UpdViga(ByVal nombre As Integer, ByVal id As Integer, ByVal Descripcion As String) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paViga_Upd " & id.ToString & "," & nombre.ToString & "," & clsParametros.Id_Usuario.ToString & ",'" & Texto(Descripcion) & "'"
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends id, quoted nombre, quoted Contraseña, clsParametros.Id_Usuario and the quoted
    ''' NombreCom, mirroring InsUsuario with the real id first.
    ''' </summary>
    Public Function UpdUsuario(ByVal nombre As String, ByVal id As Integer, ByVal Contraseña As String, ByVal NombreCom As String) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paUsuario_Upd " & id.ToString & ",'" & Texto(nombre) & "','" & Texto(Contraseña) & "'," & clsParametros.Id_Usuario.ToString & ",'" & Texto(NombreCom) & "'"
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Identifies the row by the quoted name rather than by id, so a name containing an apostrophe
    ''' is sent with it doubled.
    ''' </summary>
    Public Function UpdUsuarioActivo(ByVal nombre As String) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paUsuarioActivo_Upd '" & Texto(nombre) & "'"
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Estado is inserted raw, as in insHistoricoReproceso. The user value, the quoted MotivoMerma,
    ''' Marca and Idturno follow it.
    ''' </summary>
    Public Function UpdControlCalidad(ByVal id As Integer, ByVal ControlCalidad As Integer, ByVal reproceso As Integer, ByVal Total_Control As Integer, ByVal merma As Integer, ByVal idGuiadet As Integer, ByVal Estado As String, ByVal Id_producto As Integer, ByVal MotivoMerma As String, ByVal Marca As Integer, ByVal Idturno As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paControlCalidad_Upd " & id.ToString & "," & ControlCalidad.ToString & "," & reproceso.ToString & "," & Total_Control.ToString & "," & merma.ToString & "," & idGuiadet.ToString & "," & Estado & "," & Id_producto.ToString & "," & clsParametros.Id_Usuario.ToString & ",'" & Texto(MotivoMerma) & "'," & Marca.ToString & "," & Idturno.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Same layout as InsReproceso up to the product names, but here every Id_ProductoN is bare and
    ''' no Id_Cliente is sent. Trat_Descripcion and Observacion close the list as quoted texts.
    ''' </summary>
    Public Function UpdReproceso(ByVal Id_Detalle_Programa As Integer, ByVal motivo1 As String, ByVal Cantidad1 As Integer, ByVal motivo2 As String, ByVal Cantidad2 As Integer, ByVal motivo3 As String, ByVal Cantidad3 As Integer, ByVal motivo4 As String, ByVal Cantidad4 As Integer, ByVal motivo5 As String, ByVal Cantidad5 As Integer, ByVal motivo6 As String, ByVal Cantidad6 As Integer, ByVal motivo7 As String, ByVal Cantidad7 As Integer, ByVal motivo8 As String, ByVal Cantidad8 As Integer, ByVal motivo9 As String, ByVal Cantidad9 As Integer, ByVal motivo10 As String, ByVal Cantidad10 As Integer, ByVal motivo11 As String, ByVal Cantidad11 As Integer, ByVal Tratamiento1 As String, ByVal Tratamiento2 As String, ByVal Tratamiento3 As String, ByVal Tratamiento4 As String, ByVal Tratamiento5 As String, ByVal Tratamiento6 As String, ByVal Tratamiento7 As String, ByVal Seguimiento1 As String, ByVal Seguimiento2 As String, ByVal Seguimiento3 As String, ByVal Responsable As String, ByVal fecha As String, ByVal Kilo1 As Decimal, ByVal Kilo2 As Decimal, ByVal Kilo3 As Decimal, ByVal Kilo4 As Decimal, ByVal Kilo5 As Decimal, ByVal Kilo6 As Decimal, ByVal Kilo7 As Decimal, ByVal Kilo8 As Decimal, ByVal Kilo9 As Decimal, ByVal Kilo10 As Decimal, ByVal Kilo11 As Decimal, ByVal Id_Producto1 As Integer, ByVal Id_Producto2 As Integer, ByVal Id_Producto3 As Integer, ByVal Id_Producto4 As Integer, ByVal Id_Producto5 As Integer, ByVal Id_Producto6 As Integer, ByVal Id_Producto7 As Integer, ByVal Id_Producto8 As Integer, ByVal Id_Producto9 As Integer, ByVal Id_Producto10 As Integer, ByVal Id_Producto11 As Integer, ByVal Producto1 As String, ByVal Producto2 As String, ByVal Producto3 As String, ByVal Producto4 As String, ByVal Producto5 As String, ByVal Producto6 As String, ByVal Producto7 As String, ByVal Producto8 As String, ByVal Producto9 As String, ByVal Producto10 As String, ByVal Producto11 As String, ByVal Trat_Descripcion As String, ByVal Observacion As String) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paReprocesoRechazado_Upd " & Id_Detalle_Programa.ToString & "," & motivo1 & "," & Cantidad1.ToString & "," & motivo2 & "," & Cantidad2.ToString & "," & motivo3 & "," & Cantidad3.ToString & "," & motivo4 & "," & Cantidad4.ToString & "," & motivo5 & "," & Cantidad5.ToString & "," & motivo6 & "," & Cantidad6.ToString & "," & motivo7 & "," & Cantidad7.ToString & "," & motivo8 & "," & Cantidad8.ToString & "," & motivo9 & "," & Cantidad9.ToString & "," & motivo10 & "," & Cantidad10.ToString & "," & motivo11 & "," & Cantidad11.ToString & "," & Tratamiento1 & "," & Tratamiento2 & "," & Tratamiento3 & "," & Tratamiento4 & "," & Tratamiento5 & "," & Tratamiento6 & "," & Tratamiento7 & "," & Seguimiento1 & "," & Seguimiento2 & "," & Seguimiento3 & ",'" & Texto(Responsable) & "','" & Texto(fecha) & "'," & clsParametros.Id_Usuario.ToString & "," & Kilo1.ToString.Replace(",", ".") & "," & Kilo2.ToString.Replace(",", ".") & "," & Kilo3.ToString.Replace(",", ".") & "," & Kilo4.ToString.Replace(",", ".") & "," & Kilo5.ToString.Replace(",", ".") & "," & Kilo6.ToString.Replace(",", ".") & "," & Kilo7.ToString.Replace(",", ".") & "," & Kilo8.ToString.Replace(",", ".") & "," & Kilo9.ToString.Replace(",", ".") & "," & Kilo10.ToString.Replace(",", ".") & "," & Kilo11.ToString.Replace(",", ".") & "," & Id_Producto1.ToString & "," & Id_Producto2.ToString & "," & Id_Producto3.ToString & "," & Id_Producto4.ToString & "," & Id_Producto5.ToString & "," & Id_Producto6.ToString & "," & Id_Producto7.ToString & "," & Id_Producto8.ToString & "," & Id_Producto9.ToString & "," & Id_Producto10.ToString & "," & Id_Producto11.ToString & ",'" & Texto(Producto1) & "','" & Texto(Producto2) & "','" & Texto(Producto3) & "','" & Texto(Producto4) & "','" & Texto(Producto5) & "','" & Texto(Producto6) & "','" & Texto(Producto7) & "','" & Texto(Producto8) & "','" & Texto(Producto9) & "','" & Texto(Producto10) & "','" & Texto(Producto11) & "','" & Texto(Trat_Descripcion) & "','" & Texto(Observacion) & "'"
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Matches InsOT without Id_GUIA. The user value is again placed just before Id_Vendedor.
    ''' </summary>
    Public Function UpdOT(ByVal Id As Integer, ByVal Facturar As String, ByVal FacturarRut As String, ByVal TipoServicio As Integer, ByVal Contado As String, ByVal Documentado As String, ByVal CtaCte As String, ByVal Despachar As Integer, ByVal Valor_Flete As Integer, ByVal DireccionFlete As String, ByVal Observacion As String, ByVal ValorAd1 As Integer, ByVal ValorAd2 As Integer, ByVal ValorAd3 As Integer, ByVal Id_Vendedor As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paOrdenTrabajo_Upd " & Id.ToString & ",'" & Texto(Facturar) & "','" & Texto(FacturarRut) & "'," & TipoServicio.ToString & ",'" & Texto(Contado) & "','" & Texto(Documentado) & "','" & Texto(CtaCte) & "'," & Despachar.ToString & "," & Valor_Flete.ToString & ",'" & Texto(DireccionFlete) & "','" & Texto(Observacion) & "'," & ValorAd1.ToString & "," & ValorAd2.ToString & "," & ValorAd3.ToString & "," & clsParametros.Id_Usuario.ToString & "," & Id_Vendedor.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends id first and Cant_Descolgado second, the reverse of the declared order. Then come the
    ''' user value, Kilo with the comma-to-point swap, Reproceso, the quoted Motivo and Id_Turno.
    ''' </summary>
    Public Function UpdProceso(ByVal Cant_Descolgado As Integer, ByVal id As Integer, ByVal Kilo As Decimal, ByVal Reproceso As Integer, ByVal Motivo As String, ByVal Id_Turno As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paProceso_Upd " & id.ToString & "," & Cant_Descolgado.ToString & "," & clsParametros.Id_Usuario.ToString & "," & Kilo.ToString.Replace(",", ".") & "," & Reproceso.ToString & ",'" & Texto(Motivo) & "'," & Id_Turno.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends Id, Precio and the user value; Precio is an Integer, so no decimal separator is
    ''' involved.
    ''' </summary>
    Public Function UpdOT_Detalle(ByVal Id As Integer, ByVal Precio As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paOrdenTrabajoDet_Upd " & Id.ToString & "," & Precio.ToString & "," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Same layout as InsGuia, with iD in place of the literal 2. The two Date values are again
    ''' converted by VB under the current culture, and Pendiente is raw.
    ''' </summary>
    Public Function UpdGuia(ByVal NroGuia As Integer, ByVal DocRef As Integer, ByVal FecComp As Date, ByVal fecha As Date, ByVal id_Cliente As Integer, ByVal iD As Integer, ByVal nombre As String, ByVal Cantidad As Integer, ByVal Pendiente As String) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paGuia_Upd " & iD.ToString & ",'" & Texto(nombre) & "','" & FecComp & "'," & DocRef.ToString & "," & id_Cliente.ToString & ",'" & fecha & "'," & NroGuia.ToString & "," & Cantidad.ToString & "," & clsParametros.Id_Usuario.ToString & "," & Pendiente
            End With

            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' The order sent is iD, Id_producto, Cantidad, the user value, and then the quoted Codigo,
    ''' Producto and servicio.
    ''' </summary>
    Public Function UpdGuiaDetalle(ByVal Id_producto As Integer, ByVal Cantidad As Integer, ByVal iD As Integer, ByVal Codigo As String, ByVal Producto As String, ByVal servicio As String) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paGuiaDetalle_Upd " & iD.ToString & "," & Id_producto.ToString & "," & Cantidad.ToString & "," & clsParametros.Id_Usuario.ToString & ",'" & Texto(Codigo) & "','" & Texto(Producto) & "','" & Texto(servicio) & "'"
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends Id, Turno, the user value and the quoted Fecha string. Fecha is not reformatted.
    ''' </summary>
    Public Function UpdPrograma(ByVal Id As Integer, ByVal Turno As Integer, ByVal Fecha As String) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paPrograma_Upd " & Id.ToString & "," & Turno.ToString & "," & clsParametros.Id_Usuario.ToString & ",'" & Texto(Fecha) & "'"
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends Glosa before Fecha, the reverse of their declared order. CantidadCoinciden is inserted
    ''' raw, and failures are shown in a message box like InsProgramaDet.
    ''' </summary>
    Public Function UpdProgramaDet(ByVal Id As Integer, ByVal CANTIDAD As Integer, ByVal Linea As Integer, ByVal CantidadCoinciden As String, ByVal Id_Guia As Integer, ByVal Fecha As String, ByVal Glosa As String) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paProgramaDet_Upd " & Id.ToString & "," & CANTIDAD.ToString & "," & Linea.ToString & "," & clsParametros.Id_Usuario.ToString & "," & CantidadCoinciden & "," & Id_Guia.ToString & ",'" & Texto(Glosa) & "','" & Texto(Fecha) & "'"
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            ' Shows the exception text to the user before -1 is returned.
            MsgBox(ex.Message, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            Return -1
        End Try
    End Function
#End Region

#Region " Delete "

    ''' <summary>
    ''' Deletes by id alone; unlike DelGuiaAnulada or DelUsuario, no user value is appended.
    ''' </summary>
    Public Function DelRegion(ByVal Id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paRegion_Del " & Id.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends only the id to paCiudad_Del and returns -1 if the call throws.
    ''' </summary>
    Public Function DelCiudad(ByVal Id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paCiudad_Del " & Id.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends only the id to paComuna_Del and returns -1 on failure.
    ''' </summary>
    Public Function DelComuna(ByVal Id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paComuna_Del " & Id.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends only the id to paTurno_Del. The Shared dsTurno and dsColores are not refreshed here;
    ''' they change only when CargarTurno runs again.
    ''' </summary>
    Public Function DelTurno(ByVal Id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paTurno_Del " & Id.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends only the id to paProcesoDetColgado_Del, the same family that UpdProcesoColgadoDet
    ''' writes to.
    ''' </summary>
    Public Function DelProcesoColgadoDet(ByVal Id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paProcesoDetColgado_Del " & Id.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends only the id to paCondPago_Del and returns -1 on failure.
    ''' </summary>
    Public Function DelCondpago(ByVal Id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paCondPago_Del " & Id.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends only the id to the plural paCobradores_Del.
    ''' </summary>
    Public Function DelCobrador(ByVal Id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paCobradores_Del " & Id.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends only the id to paCondVenta_Del.
    ''' </summary>
    Public Function DelCondVenta(ByVal Id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paCondVenta_Del " & Id.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends only the id, under the procedure name spelled pavendedor_Del.
    ''' </summary>
    Public Function DelVendedor(ByVal Id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "pavendedor_Del " & Id.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Runs paClienteEliminar_Upd, an _Upd procedure, with the id and clsParametros.Id_Usuario.
    ''' What that procedure changes is decided on the server.
    ''' </summary>
    Public Function DelClienteEliminar(ByVal Id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paClienteEliminar_Upd " & Id.ToString & "," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Same shape as DelClienteEliminar for products: an _Upd procedure receiving the id and the
    ''' user value.
    ''' </summary>
    Public Function DelProductosEliminar(ByVal Id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paProductosEliminar_Upd " & Id.ToString & "," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends the id and clsParametros.Id_Usuario to paGuiaAnulada_Del.
    ''' </summary>
    Public Function DelGuiaAnulada(ByVal Id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paGuiaAnulada_Del " & Id.ToString & "," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Passes the Borrado integer as a second argument to paGuiaCargar_Del; the procedure decides
    ''' what each value does.
    ''' </summary>
    Public Function DelGuiaDetLinea(ByVal Id As Integer, ByVal Borrado As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paGuiaCargar_Del " & Id.ToString & "," & Borrado.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Passes Codigo, an Integer, as the only argument, with no user value.
    ''' </summary>
    Public Function DelClienteActualizaEliminar(ByVal Codigo As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paClienteActualizarEliminar_Upd " & Codigo.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Runs paProgramaDel_Del with the id and clsParametros.Id_Usuario.
    ''' </summary>
    Public Function DelPrograma(ByVal Id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paProgramaDel_Del " & Id.ToString & "," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends only the id to paViga_Del.
    ''' </summary>
    Public Function DelViga(ByVal Id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paViga_Del " & Id.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends the id of the user to remove together with clsParametros.Id_Usuario.
    ''' </summary>
    Public Function DelUsuario(ByVal Id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paUsuario_Del " & Id.ToString & "," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends Id and Id_Menu in that order, matching the InsPrivilegio key fields.
    ''' </summary>
    Public Function DelPrivilegio(ByVal Id As Integer, ByVal Id_Menu As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paPrivilegio_Del " & Id.ToString & "," & Id_Menu.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends only the id to paColgado_Del; the double space still leaves one argument.
    ''' </summary>
    Public Function DelColgado(ByVal Id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = "paColgado_Del  " & Id.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
    ''' <summary>
    ''' Sends the id and clsParametros.Id_Usuario to paConsOT_Del.
    ''' </summary>
    Public Function DelCons_OT(ByVal Id As Integer) As Integer
        Dim MyOdbc As New Odbc.OdbcCommand
        Dim ds As New DataSet
        Try
            With MyOdbc
                .Connection = clsCarga.sqlConexion
                .CommandText = " paConsOT_Del " & Id.ToString & "," & clsParametros.Id_Usuario.ToString
            End With
            Return clsCarga.sqlCargaInt(MyOdbc)
        Catch ex As Exception
            Return -1
        End Try
    End Function
#End Region

#Region "Agregar/Actualizar Datos"

    ''' <summary>
    ''' Generic writer that joins strVariables(0..intCantParam) with commas as Seleccion does. It
    ''' sends the list to clsCarga.Insertar when bolEstadoInsertar is True and to clsCarga.Update
    ''' otherwise. intCantParam is the last index, and -1 makes the loop run zero times and sends an
    ''' empty list. For example, {"5","'x'"} with 1 gives "5,'x'", since elements are neither quoted
    ''' nor escaped here.
    ''' </summary>
    Public Function AgregarActualizarDatos(ByVal strClase As String, ByVal strVariables() As Object, ByVal intCantParam As Integer, ByVal bolEstadoInsertar As Boolean) As Integer
        Try
            Dim myParam As String = ""
            ' An intCantParam past the array end throws IndexOutOfRangeException, and the Catch
            ' returns -1.
            For i As Integer = 0 To intCantParam
                If i = 0 Then
                    myParam += strVariables(i)
                Else
                    myParam = myParam + "," + strVariables(i)
                End If
            Next
            ' Both branches receive the same class name and argument list; only the clsCarga
            ' routine called differs.
            If bolEstadoInsertar Then
                Return modGlobal.clsCarga.Insertar(strClase, myParam)
            Else
                Return modGlobal.clsCarga.Update(strClase, myParam)
            End If
        Catch ex As Exception
            ' -1 covers both a bad index and a failure inside Insertar or Update.
            Return -1
        End Try
    End Function

#End Region
    ''' <summary>
    ''' Fills both Shared DataSets through two separate Seleccion calls for the same Turno class, so
    ''' dsColores and dsTurno hold the same rows from separate queries. Passing -1 means the dummy
    ''' {""} array is never read. If either call fails, that DataSet becomes Nothing and replaces
    ''' whatever it held before, for every instance.
    ''' </summary>
    Public Sub CargarTurno()
        dsColores = Seleccion("Turno", New String() {""}, -1)
        dsTurno = Seleccion("Turno", New String() {""}, -1)
    End Sub


    ''' <summary>
    ''' intCantParam 1 makes Seleccion read both elements, so Id_Usuario 7 and id_Menu 3 go out as
    ''' "7,3" for the Privilegio class. CType of an Integer to String gives plain digits.
    ''' </summary>
    Public Function Cargar_Previligio(ByVal Id_Usuario As Integer, ByVal id_Menu As Integer) As DataSet
        Try
            ' The new DataSet is replaced at once by Seleccion's result, so a failed lookup
            ' returns Nothing, not an empty DataSet.
            Dim ds As DataSet = New DataSet
            ds = Seleccion("Privilegio", New String() {CType(Id_Usuario, String), CType(id_Menu, String)}, 1)
            Return ds
        Catch ex As Exception
            Return Nothing
        End Try

    End Function


    ''' <summary>
    ''' Reads the Parametros class with no arguments, since -1 keeps the dummy array unread. The
    ''' result is Nothing when Seleccion fails.
    ''' </summary>
    Public Function Cargar_Parametros() As DataSet
        Try
            Dim ds As DataSet = New DataSet
            ds = Seleccion("Parametros", New String() {""}, -1)
            Return ds
        Catch ex As Exception
            Return Nothing
        End Try

    End Function
    ''' <summary>
    ''' Uses the value in clsParametros.Id_Usuario at call time rather than a parameter. A stored 7
    ''' and form 12 give "7,12" for the Permiso class, and failure gives Nothing.
    ''' </summary>
    Public Function Cargar_Permiso(ByVal id_Formulario As Integer) As DataSet
        Try
            Dim ds As DataSet = New DataSet
            ds = Seleccion("Permiso", New String() {CType(Control_Recepcion.clsParametros.Id_Usuario, String), CType(id_Formulario, String)}, 1)
            Return ds
        Catch ex As Exception
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Doubles every apostrophe so the value can sit between single quotes as one SQL string
    ''' literal; it's becomes it''s, which the server reads back as it's. It adds no quotes itself,
    ''' so callers write them around the result, and being Private it serves only this class.
    ''' </summary>
    Private Shared Function Texto(ByVal valor As String) As String
        Return Replace(valor, "'", "''")
    End Function

End Class
