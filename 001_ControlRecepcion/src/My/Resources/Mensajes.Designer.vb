Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  Clase de recurso fuertemente tipado, para buscar cadenas traducidas, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Class Mensajes
        
        Private Shared resourceMan As Global.System.Resources.ResourceManager
        
        Private Shared resourceCulture As Global.System.Globalization.CultureInfo
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Friend Sub New()
            MyBase.New
        End Sub
        
        '''<summary>
        '''  Devuelve la instancia de ResourceManager almacenada en caché utilizada por esta clase.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Control_Recepcion.Mensajes", GetType(Mensajes).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Invalida la propiedad CurrentUICulture del subproceso actual para todas las
        '''  búsquedas de recursos mediante esta clase de recurso fuertemente tipado.
        '''</summary>
        <Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Friend Shared Property Culture() As Global.System.Globalization.CultureInfo
            Get
                Return resourceCulture
            End Get
            Set
                resourceCulture = value
            End Set
        End Property
        
        Friend Shared ReadOnly Property ErrorBusquedaNoProdujoResult() As String
            Get
                Return ResourceManager.GetString("ErrorBusquedaNoProdujoResult", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ErrorOperacionNorealizada() As String
            Get
                Return ResourceManager.GetString("ErrorOperacionNorealizada", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgEliminar() As String
            Get
                Return ResourceManager.GetString("msgEliminar", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgEliminarLinea() As String
            Get
                Return ResourceManager.GetString("msgEliminarLinea", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgErrorEliminar() As String
            Get
                Return ResourceManager.GetString("msgErrorEliminar", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgFaltaDocref() As String
            Get
                Return ResourceManager.GetString("msgFaltaDocref", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgFechaMalIngresada() As String
            Get
                Return ResourceManager.GetString("msgFechaMalIngresada", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgGuardar() As String
            Get
                Return ResourceManager.GetString("msgGuardar", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgImprimir() As String
            Get
                Return ResourceManager.GetString("msgImprimir", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgListo() As String
            Get
                Return ResourceManager.GetString("msgListo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgMensaje() As String
            Get
                Return ResourceManager.GetString("msgMensaje", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgNoExisteElPrograma() As String
            Get
                Return ResourceManager.GetString("msgNoExisteElPrograma", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgOperacionRealizada() As String
            Get
                Return ResourceManager.GetString("msgOperacionRealizada", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgProgramaNoExiste() As String
            Get
                Return ResourceManager.GetString("msgProgramaNoExiste", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MsgRestaurar() As String
            Get
                Return ResourceManager.GetString("MsgRestaurar", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MsgUsuario() As String
            Get
                Return ResourceManager.GetString("MsgUsuario", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgValormayorColgado() As String
            Get
                Return ResourceManager.GetString("msgValormayorColgado", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
