' Drives an invoice-entry form: the form's search event loads one customer by the code typed into
' it, fills and locks the header fields, and binds that customer's detail rows to the grid. The
' constructor builds the grid columns and shows the form while the form's bolInicial flag is True,
' so that searches raised during setup are ignored. A customer code that does not match exactly
' one row opens a customer lookup instead, and the public bolLost flag keeps that lookup from
' being opened again while one is pending. Database calls go through the shared CLS_BaseDatos
' instance with a named query and a string array of arguments.
Imports clsConectorSQL
Imports clsConectorSQL.clsCamposConexion
Imports clsConectorSQL.clsParametros
Imports Control_Mantenedor

Public Class Cls_Ingreso_Factura

#Region "constructor"
    ''' <summary>
    ''' Declared WithEvents so that evtBuscar below can handle the form's search event; the form is
    ''' created together with this object and shown by the constructor.
    ''' </summary>
    Private WithEvents objform As New Frm_Ingreso_Facturacion
    Dim clsBaseDatos As New CLS_BaseDatos
    Private _nombre_actual As String
    Dim clsUtiles As New Cls_Utiles

    ''' <summary>
    ''' Backs Estado_Form; CargarCliente runs its query only while this is True.
    ''' </summary>
    Dim bolEstado_Nuevo As Boolean

    Dim intId_Guia As Integer
    Dim intId_CLiente As Integer
    Dim intId_Cond_pago As Integer
    Dim intId_Cond_vendedor As Integer
    Dim bolPendiente As Boolean
    Dim Strtr_Descripcion As String

    Dim bolPermisoGrabar As Boolean
    Dim bolGrabar As Boolean = False
    ''' <summary>
    ''' Holds the result of the most recent customer query and is replaced on every search.
    ''' </summary>
    Dim dsResultados As New DataSet
    ''' <summary>
    ''' Set to True just before the customer lookup opens, and reset to False only when the lookup
    ''' returns an empty code; while it is True, a failed search does not open another lookup.
    ''' </summary>
    Public bolLost As Boolean = False
    Dim bolAgregar As Boolean = True
    Public bol_Rechazo As Boolean

    ''' <summary>
    ''' The order matters: bolInicial is raised before the grid columns are built and the form is
    ''' shown, so any evtBuscar fired meanwhile returns at once, and it is lowered only after Show.
    ''' </summary>
    Sub New(ByVal objformPrincipal As Windows.Forms.Form)

        objform.bolInicial = True

        Call ConfigurarGrilla()

        Me.Estado_Form = True

        objform.Show(objformPrincipal)
        objform.bolInicial = False

    End Sub
#End Region

#Region "Propiedades"

    ''' <summary>
    ''' New/modify mode flag read by CargarCliente; the constructor sets it to True.
    ''' </summary>
    Public Property Estado_Form As Boolean
        Get
            Return bolEstado_Nuevo
        End Get
        Set(ByVal value As Boolean)
            bolEstado_Nuevo = value
        End Set
    End Property

    ''' <summary>
    ''' Filled from the "Id" column of the matched customer row, or from Id_TrasId_Cliente after a
    ''' lookup.
    ''' </summary>
    Public Property Id_CLiente As Integer
        Get
            Return intId_CLiente
        End Get
        Set(ByVal value As Integer)
            intId_CLiente = value
        End Set
    End Property

#End Region

#Region "Eventos consulta"
    ''' <summary>
    ''' Ignores the event while the form is still being set up (bolInitial is True), otherwise
    ''' starts a customer search.
    ''' </summary>
    Private Sub evtBuscar() Handles objform.evtBuscar
        If Not objform.bolInicial Then
            Call CargarCliente()
        End If
    End Sub
#End Region

#Region "Funciones Generales"

    ''' <summary>
    ''' Looks the customer up with the "FacturaDatosCliente" query; any exception, including a
    ''' failed conversion of a returned column, is caught and its message shown in a message box.
    ''' </summary>
    Private Sub CargarCliente()
        Dim strDatos(0) As String

        With objform
            Try
                If Estado_Form Then
                    ' Embedded single quotes are doubled and the code is wrapped in quotes, so
                    ' O'Hara is sent as 'O''Hara'.
                    strDatos(0) = "'" & Replace(.tbxCodRut.Text.Trim, "'", "''") & "'"

                    dsResultados = clsBaseDatos.Seleccion("FacturaDatosCliente", strDatos, 0)

                    'la consulta fue correcta y los datos estan en dsResultados
                    If Not dsResultados Is Nothing Then

                        ' Only an exact single match fills the form; zero rows or several rows
                        ' both fall to the lookup branch below.
                        If dsResultados.Tables(0).Rows.Count = 1 Then

                            For Each dtr As DataRow In dsResultados.Tables(0).Rows

                                .tbxRazonSocial.Text = dtr.Item("RAZON_SOCIAL").ToString
                                .txtDireccion.Text = dtr.Item("direccion").ToString
                                .txtCiudad.Text = dtr.Item("Comuna").ToString
                                .txtGiro.Text = dtr.Item("Giro").ToString
                                .txtCondPago.Text = dtr.Item("venta").ToString

                                .txtCodCobranza.Text = dtr.Item("vandedor").ToString
                                .txtCondVenta.Text = dtr.Item("vandedor").ToString

                                ' Assigning the column text to an Integer property converts it
                                ' implicitly, so "42" becomes 42 and non-numeric text throws into
                                ' the Catch.
                                Id_CLiente = dtr.Item("Id").ToString
                                ' Detail rows are loaded here, right after the customer id is
                                ' known; the lookup branch below does not call this.
                                CargarGrilla(Id_CLiente)

                                intId_Cond_pago = dtr.Item("COND_VENTA").ToString
                                intId_Cond_vendedor = dtr.Item("cod_Vendedor").ToString

                                .grpDetalle.Enabled = True


                                ' Once a customer is matched, the header fields are coloured and
                                ' set to read-only, and the grid is made editable, so that only
                                ' the detail can be changed.
                                .btnGrabar.Enabled = bolPermisoGrabar
                                .btnBuscar.Visible = False
                                .tbxDocRef.Focus()

                                .tbxCodRut.BackColor = Drawing.Color.LightGoldenrodYellow
                                .tbxRazonSocial.BackColor = Drawing.Color.LightGoldenrodYellow
                                .txtDireccion.BackColor = Drawing.Color.LightGoldenrodYellow
                                .txtCiudad.BackColor = Drawing.Color.LightGoldenrodYellow
                                .txtGiro.BackColor = Drawing.Color.LightGoldenrodYellow
                                .txtCondPago.BackColor = Drawing.Color.LightGoldenrodYellow
                                .txtCodCobranza.BackColor = Drawing.Color.LightGoldenrodYellow
                                .txtCondVenta.BackColor = Drawing.Color.LightGoldenrodYellow

                                .tbxCodRut.ReadOnly = True
                                .tbxRazonSocial.ReadOnly = True
                                .txtDireccion.ReadOnly = True
                                .txtCiudad.ReadOnly = True
                                .txtGiro.ReadOnly = True
                                .txtCondPago.ReadOnly = True
                                .txtCodCobranza.ReadOnly = True
                                .txtCondVenta.ReadOnly = True

                                .dtgPrincipal.DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue
                                .dtgPrincipal.ReadOnly = False

                            Next

                            .staLabel.Text = My.Resources.Mensajes.msgListo
                        Else
                            ' The lookup object is created with the code as typed, and str_Rut and
                            ' Id_TrasId_Cliente are read right after its construction to take the
                            ' chosen customer.
                            If bolLost = False Then
                                bolLost = True
                                Dim lostcliente As New Cls_Mantenedor_ConsClientes(objform, .tbxCodRut.Text.Trim)
                                .tbxCodRut.Text = str_Rut
                                Id_CLiente = Id_TrasId_Cliente
                                ' An empty code from the lookup sends focus back to the code box
                                ' and clears bolLost, so the next failed search can open the
                                ' lookup again.
                                If str_Rut = "" Then
                                    .tbxCodRut.Focus()
                                    bolLost = False
                                    Exit Sub
                                End If
                                .tbxDocRef.Focus()

                            End If
                        End If
                    Else
                        MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, vbOKOnly, My.Resources.Mensajes.msgMensaje)
                    End If
                End If
            Catch ex As Exception
                MsgBox(ex.Message, vbOKOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub

    ''' <summary>
    ''' Adds the columns in this order: checkbox "marca", Cantidad, NRO_GUIA, COD_COMP, Descripcion,
    ''' Precio, Total, Servicio, then the hidden Id_PrgDetalle and Id_servicio, giving positions 0
    ''' to 9. The DataPropertyName values must match the column names that the "FacturaDetalle"
    ''' query returns. Any exception is swallowed without a message.
    ''' </summary>
    Private Sub ConfigurarGrilla()
        With objform
            Try
                With .dtgPrincipal

                    ' Of the visible columns, only this checkbox, Cantidad and Servicio are left
                    ' editable; the other visible columns are read-only.
                    Dim column7 As New DataGridViewCheckBoxColumn()
                    With column7
                        .DataPropertyName = "marca"
                        .HeaderText = ""
                        .DefaultCellStyle.SelectionBackColor = System.Drawing.Color.CornflowerBlue
                        .Width = 20
                        .ReadOnly = False
                        .Visible = True
                    End With
                    .Columns.Add(column7)

                    Dim column0 As New DataGridViewTextBoxColumn()
                    With column0
                        .DataPropertyName = "Cantidad"
                        .HeaderText = "Cant."
                        .Width = 50
                        .DefaultCellStyle.SelectionBackColor = Color.CornflowerBlue
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .ReadOnly = False
                        .Visible = True
                    End With
                    .Columns.Add(column0)

                    Dim column1 As New DataGridViewTextBoxColumn()
                    With column1
                        .DataPropertyName = "NRO_GUIA"
                        .HeaderText = "Nro. Guía"
                        .Width = 60
                        .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .ReadOnly = True
                        .DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleCenter
                        .Visible = True
                    End With
                    .Columns.Add(column1)

                    Dim column2 As New DataGridViewTextBoxColumn()
                    With column2
                        .DataPropertyName = "COD_COMP"
                        .HeaderText = "Cód.Prod."
                        .Width = 70
                        .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(column2)

                    Dim column3 As New DataGridViewTextBoxColumn()
                    With column3
                        .DataPropertyName = "Descripcion"
                        .HeaderText = "Descripción"
                        ' Fill mode lets the description take whatever width the fixed-width
                        ' columns leave.
                        .AutoSizeMode = DataGridViewAutoSizeColumnMode.Fill
                        .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(column3)

                    Dim column4 As New DataGridViewTextBoxColumn()
                    With column4
                        .DataPropertyName = "Precio"
                        .HeaderText = "Precio"
                        .Width = 70
                        .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(column4)

                    Dim column6 As New DataGridViewTextBoxColumn()
                    With column6
                        .DataPropertyName = "Total"
                        .HeaderText = "Total"
                        .Width = 70
                        .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .ReadOnly = True
                        .Visible = True
                    End With
                    .Columns.Add(column6)

                    Dim column5 As New DataGridViewTextBoxColumn()
                    With column5
                        .DataPropertyName = "Servicio"
                        .HeaderText = "Servicio"
                        .Width = 70
                        .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                        .DefaultCellStyle.SelectionForeColor = Color.Black
                        .ReadOnly = False
                        .Visible = True
                    End With
                    .Columns.Add(column5)

                    ' These two columns are hidden but bound, so each grid row still carries its
                    ' detail and service ids.
                    Dim column8 As New DataGridViewTextBoxColumn()
                    With column8
                        .DataPropertyName = "Id_PrgDetalle"
                        .Visible = False
                    End With
                    .Columns.Add(column8)

                    Dim column9 As New DataGridViewTextBoxColumn()
                    With column9
                        .DataPropertyName = "Id_servicio"
                        .Visible = False
                    End With
                    .Columns.Add(column9)


                    .DefaultCellStyle.SelectionBackColor = Color.LightSteelBlue
                    .DefaultCellStyle.SelectionForeColor = Color.Black


                End With
            Catch ex As Exception

            End Try
        End With
    End Sub

    ''' <summary>
    ''' Runs the "FacturaDetalle" query for the customer id; the id is passed without quotes, unlike
    ''' the customer code in CargarCliente.
    ''' </summary>
    Private Sub CargarGrilla(ByVal id_cliente As Integer)
        With objform
            Try
                Dim dstDatos As New DataSet
                Dim strDatos(0) As String
                strDatos(0) = id_cliente
                dstDatos = clsBaseDatos.Seleccion("FacturaDetalle", strDatos, 0)

                If Not dstDatos Is Nothing Then
                    If dstDatos.Tables(0).Rows.Count > 0 Then
                        ' Each pass sets the same binding and flags, so the result is the same for
                        ' one row or many; adding and deleting rows by the user is turned off.
                        For Each dw As DataRow In dstDatos.Tables(0).Rows

                            .dtgPrincipal.DataSource = dstDatos.Tables(0)
                            .dtgPrincipal.AllowUserToAddRows = False
                            .dtgPrincipal.AllowUserToDeleteRows = False

                            .dtgPrincipal.Enabled = True
                        Next
                        .staLabel.Text = My.Resources.Mensajes.msgListo
                    Else
                        ' An empty result is still bound, which clears the rows of any earlier
                        ' customer, and the grid is disabled.
                        .dtgPrincipal.DataSource = dstDatos.Tables(0)
                        .dtgPrincipal.Enabled = False

                    End If
                Else
                    ' A Nothing result and any exception both show the same generic failure
                    ' message.
                    MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, vbOKOnly, My.Resources.Mensajes.msgMensaje)
                End If
            Catch ex As Exception
                MsgBox(My.Resources.Mensajes.ErrorOperacionNorealizada, vbOKOnly, My.Resources.Mensajes.msgMensaje)
            End Try
        End With
    End Sub

#End Region

#Region "ENUM"

    ''' <summary>
    ''' Propiedades de formulario nuevo/Modificar
    ''' </summary>
    Public Enum bolEstado
        ''' <summary>
        ''' Modificar takes the next value, 0, and Nuevo is -1, the same value that CInt(True) gives
        ''' in VB.
        ''' </summary>
        Nuevo = -1
        Modificar
    End Enum

    ''' <summary>
    ''' Members number from 0 (Rechazado) to 6 (servicio).
    ''' </summary>
    Public Enum ColGrid
        Rechazado
        Id
        CodComp
        IdProducto
        Descripcion
        Cantidad
        servicio
    End Enum
#End Region

End Class
