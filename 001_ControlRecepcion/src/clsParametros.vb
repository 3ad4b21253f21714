''' <summary>
''' Keeps application-wide values in Shared fields, so every caller reads and writes one copy with
''' no instance needed. Each property is a plain get/set over its field and does no validation.
''' Several backing fields, such as strNombreUsuario, strPorRut, strRazonSocial, intNro_Guia and
''' intCodVendedor, are also Public. Code can therefore change them directly, and the matching
''' property sees the change at once because both use the same storage. A value stays until it is
''' overwritten. Unset numbers read as 0, unset strings as Nothing, and bolInicializarPrincipal
''' starts as False.
''' </summary>
Public Class clsParametros

    Private Shared decIva As Decimal
    Private Shared intCantDetGuia As Integer
    Private Shared intIdProducto As Integer
    Private Shared intId_Usuario As Integer
    Private Shared strDescripcion As String
    Private Shared strCodCompuesto As String
    Private Shared strRut As String
    Public Shared strPorRut As String
    Public Shared strNombreUsuario As String
    Private Shared intId_Menu As Integer
    Public Shared strRazonSocial As String
    Public Shared intTrasId_Cliente As Integer

    Public Shared intNro_Guia As Integer
    Public Shared intDoc_Ref As Integer
    Public Shared intNroPrograma As Integer
    Public Shared intCodVendedor As Integer
    Public Shared bolInicializarPrincipal As Boolean = False
    Private Shared bolBloqueado As Boolean

    Public Shared Property Iva() As Decimal
        Get
            Return decIva
        End Get
        Set(ByVal decIvaVar As Decimal)
            decIva = decIvaVar
        End Set
    End Property

    Public Shared Property CantDetGuia() As Integer
        Get
            Return intCantDetGuia
        End Get
        Set(ByVal intCantLineas As Integer)
            intCantDetGuia = intCantLineas
        End Set
    End Property

    Public Shared Property Id_Producto() As Integer
        Get
            Return intIdProducto
        End Get
        Set(ByVal intIdProdVar As Integer)
            intIdProducto = intIdProdVar
        End Set
    End Property

    Public Shared Property Id_Usuario() As Integer
        Get
            Return intId_Usuario
        End Get
        Set(ByVal intId_UsuarioVar As Integer)
            intId_Usuario = intId_UsuarioVar
        End Set
    End Property

    Public Shared Property str_NombreUsuario() As String
        Get
            Return (strNombreUsuario)
        End Get
        Set(ByVal Value As String)
            strNombreUsuario = Value
        End Set
    End Property

    Public Shared Property Nro_Guia() As Integer
        Get
            Return intNro_Guia
        End Get
        Set(ByVal intNro_GuiaVar As Integer)
            intNro_Guia = intNro_GuiaVar
        End Set
    End Property

    Public Shared Property Doc_Ref() As Integer
        Get
            Return intDoc_Ref
        End Get
        Set(ByVal intDoc_RefVar As Integer)
            intDoc_Ref = intDoc_RefVar
        End Set
    End Property


    Public Shared Property str_PorRut() As String
        Get
            Return strPorRut
        End Get
        Set(ByVal value As String)
            strPorRut = value
        End Set
    End Property

    Public Shared Property str_RazonSocial() As String
        Get
            Return strRazonSocial
        End Get
        Set(ByVal value As String)
            strRazonSocial = value
        End Set
    End Property

    Public Shared Property CodVendedor() As Integer
        Get
            Return intCodVendedor
        End Get
        Set(ByVal intCodVendedorVar As Integer)
            intCodVendedor = intCodVendedorVar
        End Set
    End Property

    Public Shared Property Id_Menu() As Integer
        Get
            Return intId_Menu
        End Get
        Set(ByVal intIdMenuVar As Integer)
            intId_Menu = intIdMenuVar
        End Set
    End Property
    Public Shared Property Id_Nro_Programa() As Integer
        Get
            Return intNroPrograma
        End Get
        Set(ByVal intNroProgramaVar As Integer)
            intNroPrograma = intNroProgramaVar
        End Set
    End Property

    Public Shared Property str_Descripcion() As String
        Get
            Return strDescripcion
        End Get
        Set(ByVal strDescVar As String)
            strDescripcion = strDescVar
        End Set
    End Property

    Public Shared Property str_CodCompuesto() As String
        Get
            Return strCodCompuesto
        End Get
        Set(ByVal strCodCompVar As String)
            strCodCompuesto = strCodCompVar
        End Set
    End Property
    Public Shared Property str_Rut() As String
        Get
            Return strRut
        End Get
        Set(ByVal strRutVar As String)
            strRut = strRutVar
        End Set
    End Property

    Public Shared Property bol_Bloqueado() As Boolean
        Get
            Return bolBloqueado
        End Get
        Set(ByVal bolBloqueadoVar As Boolean)
            bolBloqueado = bolBloqueadoVar
        End Set
    End Property

    Public Shared Property Id_TrasId_Cliente() As Integer
        Get
            Return intTrasId_Cliente
        End Get
        Set(ByVal intId_TrasId_ClienteVar As Integer)
            intTrasId_Cliente = intId_TrasId_ClienteVar
        End Set
    End Property
End Class
