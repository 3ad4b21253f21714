' Runs a modal dialog for creating or editing a client's product, and saves it through
' CLS_BaseDatos. The constructor sets the mode and product id, loads the client data into the
' form, and then blocks in ShowDialog until the form closes. The form's events drive the rest: a
' search or filter reloads the client and the next product code, and a save inserts or updates the
' record. The Boolean mode flag is compared against the bolEstado enum, so True means a new record
' and False means an edit.
Imports CrystalDecisions.CrystalReports.Engine
Public Class Cls_Mantenedor_Productos
    ''' <summary>
    ''' WithEvents is required so the Handles clauses below can receive evtGrabar, evtBuscar and
    ''' evtFiltro from this form.
    ''' </summary>
    Private WithEvents objform As New Frm_Mantenedor_Productos
    Private clsBaseDatos As New CLS_BaseDatos
    Private _nombre_actual As String
    Private clsUtiles As New Cls_Utiles
    ''' <summary>
    ''' The values match VB's Boolean-to-integer conversion, where True is -1 and False is 0. This
    ''' lets the Boolean Estado_Form be compared directly with these members.
    ''' </summary>
    Enum bolEstado
        Nuevo = -1
        Modificar = 0
    End Enum
    Dim bolEstado_Nuevo As Boolean
    Dim intId_Producto As Integer
    Dim intId_Cliente As Integer
    Dim strstr_Codigo As String

    ''' <summary>
    ''' bolEstForm True opens the form for a new product and False opens it for an edit. The
    ''' constructor returns only after the dialog closes, because ShowDialog is its last step.
    ''' </summary>
    Public Sub New(ByVal bolEstForm As Boolean, ByVal TrasId_Producto As Integer, ByVal trasCodigo As String)
        With objform
            Estado_Form = bolEstForm
            Id_Producto = TrasId_Producto

            ' This is true when bolEstForm is False, since Modificar is 0.
            If Estado_Form = bolEstado.Modificar Then
                ' This runs before the fields load, so the save button's enabled state reflects
                ' the edit permission before the user sees the form.
                PermisoModificar(My.Resources.msgValoresFormulario.Productos)

                .tbxCodRut.Text = trasCodigo
                Id_Producto = TrasId_Producto
                CargarCliente()
                .btnBuscar.Visible = False
                ' In edit mode the client code is locked and search is hidden, so the product
                ' stays with the client it was loaded with.
                .tbxCodRut.ReadOnly = True
                .tbxCodRut.TabStop = False
                .tbxDescripcion.Focus()
                ' Clearing bolCambio after loading means the values just filled in do not count as
                ' user changes.
                .bolCambio = False
            Else
                .tbxCodRut.Text = trasCodigo

                If TrasId_Producto <> 0 Then
                    .tbxCodRut.Text = TrasId_Producto
                    CargarCliente()
                Else
                    .btnBuscar.Visible = True
                    .grpNuevo.Enabled = False
                End If
                .tbxCodRut.Focus()
            End If
            .ShowDialog()
        End With
    End Sub
    Public Property Estado_Form() As Boolean
        Get
            Return bolEstado_Nuevo
        End Get
        Set(ByVal Value As Boolean)
            bolEstado_Nuevo = Value
        End Set
    End Property
    Public Property Id_Cliente() As Integer
        Get
            Return intId_Cliente
        End Get
        Set(ByVal Value As Integer)
            intId_Cliente = Value
        End Set
    End Property
    Public Property Id_Producto() As Integer
        Get
            Return intId_Producto
        End Get
        Set(ByVal Value As Integer)
            intId_Producto = Value
        End Set
    End Property
    Public Property str_Codigo() As String
        Get
            Return strstr_Codigo
        End Get
        Set(ByVal Value As String)
            strstr_Codigo = Value
        End Set
    End Property

    ''' <summary>
    ''' The save is skipped when Validar_Campo_vacio reports an empty required field. False mode
    ''' calls UpdProductos and True mode calls InsProductos, both with the same arguments. The
    ''' returned integer decides the outcome: above 0 is success, 0 means the code already exists,
    ''' and a negative value is a failure.
    ''' </summary>
    Private Sub evtGrabar() Handles objform.evtGrabar
        If Validar_Campo_vacio() = True Then Exit Sub

        With objform
            Try
                Dim intResultado As Integer

                If Estado_Form = False Then
                    intResultado = clsBaseDatos.UpdProductos(Id_Cliente, .tbxDescripcion.Text.Trim, Id_Producto, .tbxCodigoProd.Text.Trim, .tbxCodComp.Text.Trim)
                Else
                    intResultado = clsBaseDatos.InsProductos(Id_Cliente, .tbxDescripcion.Text.Trim, Id_Producto, .tbxCodigoProd.Text.Trim, .tbxCodComp.Text.Trim)
                End If

                If intResultado > 0 Then
                    'Si envio true.

                    If Estado_Form = False Then 'Si no es un registro nuevo se modifica de forma manual.
                        ' Setting DialogResult to OK closes the modal form after a successful
                        ' edit.
                        .DialogResult = Windows.Forms.DialogResult.OK
                    Else
                        ' After an insert the dialog stays open with None, and its product fields
                        ' are cleared so another product can be entered for the same client.
                        .DialogResult = Windows.Forms.DialogResult.None
                        LimpiarControles()
                    End If
                ElseIf intResultado = 0 Then
                    'Si el codigo ya existe.
                    .DialogResult = Windows.Forms.DialogResult.None
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.msgRegion.msgYaExiste, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                Else 'Cualquier otro caso. Error.
                    .DialogResult = Windows.Forms.DialogResult.None
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception
                ' This resets the button's DialogResult, not the form's, so a button set to close
                ' the form does not close it after an exception.
                .btnGrabar.DialogResult = Windows.Forms.DialogResult.None
                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub
    Private Sub evtBuscar() Handles objform.evtBuscar
        CargarCliente2()
    End Sub

    Private Sub evtFiltrar() Handles objform.evtFiltro
        CargarCliente()
    End Sub

    ''' <summary>
    ''' Left-pads a code to four characters. The loop runs from the current length up to 3, adding
    ''' one zero each time. For example, "7" gets three zeros and becomes "0007", and "12" becomes
    ''' "0012". A string of four or more characters is returned unchanged. An empty string would
    ''' give "0000", which is replaced with "0001".
    ''' </summary>
    Private Function Ceros(ByVal Cadena As String) As String
        Dim strCeros As String = ""
        For X As Integer = Cadena.Length To 3
            strCeros = "0" & strCeros
        Next
        If strCeros = "0000" Then
            strCeros = "0001"
        End If
        Return strCeros & Cadena
    End Function
    ''' <summary>
    ''' Loads client and code data for the current Id_Producto. Each row overwrites the same
    ''' controls, so with several rows the last one wins.
    ''' </summary>
    Private Sub CargarCliente()
        With objform
            Try
                Dim dtsCliente As New DataSet
                Dim dtrCliente As DataRow
                Dim objCliente As Cls_Mantenedor_ConsClientes
                dtsCliente = clsBaseDatos.SelProductosClientes(1, Id_Producto)
                If Not dtsCliente Is Nothing Then
                    If dtsCliente.Tables(0).Rows.Count > 0 Then
                        For Each dtrCliente In dtsCliente.Tables(0).Rows
                            .txtRazonSocial.Text = dtrCliente("RAZON_SOCIAL").ToString
                            Id_Cliente = dtrCliente("Id").ToString
                            ' A null N_Codigo gives "0001" as the starting code. Otherwise, new
                            ' mode proposes the stored value plus one, so a stored 41 becomes
                            ' "0042", and edit mode shows the stored value padded.
                            If IsDBNull(dtrCliente("N_Codigo")) Then
                                .tbxCodigoProd.Text = "0001"
                            Else
                                If Estado_Form = CInt(bolEstado.Nuevo) Then
                                    .tbxCodigoProd.Text = Ceros(dtrCliente("N_Codigo") + 1)
                                Else
                                    .tbxCodigoProd.Text = Ceros(dtrCliente("N_Codigo"))
                                End If
                            End If
                            If Estado_Form = CInt(bolEstado.Nuevo) Then
                                .tbxDescripcion.Clear()
                            Else
                                .tbxDescripcion.Text = dtrCliente("Descripcion").ToString
                            End If
                            ' The composite code is the client code text followed by the product
                            ' code. For example, "123" and "0042" give "1230042".
                            .tbxCodComp.Text = .tbxCodRut.Text + .tbxCodigoProd.Text

                            .grpNuevo.Enabled = True
                            If Estado_Form = CInt(bolEstado.Nuevo) Then
                                .btnBuscar.Visible = True
                            End If
                            .tbxDescripcion.Focus()
                        Next
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                    Else
                        ' When no row matches, a client lookup is opened over this form with the
                        ' typed code. The client code box is then filled from
                        ' clsParametros.str_Rut.
                        objCliente = New Cls_Mantenedor_ConsClientes(objform, .tbxCodRut.Text.Trim)
                        .tbxCodRut.Text = clsParametros.str_Rut
                    End If
                Else
                    ' A Nothing dataset is treated as a failed query, not as an empty result.
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception
                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub
    ''' <summary>
    ''' Same flow as CargarCliente, but the query is keyed by the trimmed client code typed in
    ''' tbxCodRut instead of the product id. This is what the search button triggers.
    ''' </summary>
    Private Sub CargarCliente2()
        With objform
            Try
                Dim dtsCliente As New DataSet
                Dim dtrCliente As DataRow
                Dim objCliente As Cls_Mantenedor_ConsClientes
                dtsCliente = clsBaseDatos.SelProductosClientes2(.tbxCodRut.Text.Trim)
                If Not dtsCliente Is Nothing Then
                    If dtsCliente.Tables(0).Rows.Count > 0 Then
                        For Each dtrCliente In dtsCliente.Tables(0).Rows
                            .txtRazonSocial.Text = dtrCliente("RAZON_SOCIAL").ToString
                            Id_Cliente = dtrCliente("Id").ToString
                            If IsDBNull(dtrCliente("N_Codigo")) Then
                                .tbxCodigoProd.Text = "0001"
                            Else
                                If Estado_Form = CInt(bolEstado.Nuevo) Then
                                    .tbxCodigoProd.Text = Ceros(dtrCliente("N_Codigo") + 1)
                                Else
                                    .tbxCodigoProd.Text = Ceros(dtrCliente("N_Codigo"))
                                End If
                            End If
                            If Estado_Form = CInt(bolEstado.Nuevo) Then
                                .tbxDescripcion.Clear()
                            Else
                                .tbxDescripcion.Text = dtrCliente("Descripcion").ToString
                            End If
                            .tbxCodComp.Text = .tbxCodRut.Text + .tbxCodigoProd.Text

                            .grpNuevo.Enabled = True
                            If Estado_Form = CInt(bolEstado.Nuevo) Then
                                .btnBuscar.Visible = True
                            End If
                            .tbxDescripcion.Focus()
                        Next
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                    Else
                        objCliente = New Cls_Mantenedor_ConsClientes(objform, .tbxCodRut.Text.Trim)
                        .tbxCodRut.Text = clsParametros.str_Rut
                    End If
                Else
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception
                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub
    ''' <summary>
    ''' Returns True when the client code or the description is blank after trimming. It shows a
    ''' message and moves focus to the first empty field, checking the client code first. If an
    ''' exception is swallowed, the function returns its default False, so the save goes ahead.
    ''' </summary>
    Private Function Validar_Campo_vacio() As Boolean
        With objform
            Try
                If .tbxCodRut.Text.Trim = "" Then
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.msgProductos.msgNombreCliente, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    Validar_Campo_vacio = True
                    .tbxCodRut.Focus()
                    Exit Function
                ElseIf .tbxDescripcion.Text.Trim = "" Then
                    .staLabel.Text = My.Resources.Mensajes.msgListo
                    MsgBox(My.Resources.msgProductos.msgNombreproducto, MsgBoxStyle.OkOnly, My.Resources.Mensajes.msgMensaje)
                    Validar_Campo_vacio = True
                    .tbxDescripcion.Focus()
                    Exit Function
                Else
                    Return False
                End If
            Catch ex As Exception
            End Try
        End With


    End Function
    ''' <summary>
    ''' Only the product-specific fields are cleared. The client code and business name stay, so the
    ''' next insert targets the same client.
    ''' </summary>
    Private Sub LimpiarControles()
        With objform
            Try
                .tbxCodComp.Clear()
                .tbxCodigoProd.Clear()
                .tbxDescripcion.Clear()
                .tbxCodRut.Focus()
            Catch ex As Exception
            End Try
        End With
    End Sub

    ''' <summary>
    ''' The save button's enabled state is set from the Modificar column of the permission rows for
    ''' the given menu, and the last row wins. With no rows or no dataset, the button keeps its
    ''' current state.
    ''' </summary>
    Private Sub PermisoModificar(ByVal intMenu As Integer)
        Dim dtsValores As New DataSet
        Dim dtrValores As DataRow

        With objform
            dtsValores = clsBaseDatos.Cargar_Permiso(intMenu)
            If Not dtsValores Is Nothing Then
                If dtsValores.Tables(0).Rows.Count > 0 Then
                    For Each dtrValores In dtsValores.Tables(0).Rows
                        .btnGrabar.Enabled = dtrValores("Modificar")

                    Next
                End If
            End If
        End With
    End Sub

End Class
