Option Strict On
Option Explicit On

Namespace My.Resources
    
    '''<summary>
    '''  Clase de recurso fuertemente tipado, para buscar cadenas traducidas, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Class msgValoresFormulario
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Control_Recepcion.msgValoresFormulario", GetType(msgValoresFormulario).Assembly)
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
        
        Friend Shared ReadOnly Property Ciudad() As String
            Get
                Return ResourceManager.GetString("Ciudad", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ClienteBloquear() As String
            Get
                Return ResourceManager.GetString("ClienteBloquear", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ClientePrecio() As String
            Get
                Return ResourceManager.GetString("ClientePrecio", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Clientes() As String
            Get
                Return ResourceManager.GetString("Clientes", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Cobradores() As String
            Get
                Return ResourceManager.GetString("Cobradores", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Comunas() As String
            Get
                Return ResourceManager.GetString("Comunas", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CondicionesdeVentas() As String
            Get
                Return ResourceManager.GetString("CondicionesdeVentas", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ConsultaGuia() As String
            Get
                Return ResourceManager.GetString("ConsultaGuia", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ConsultaOrden() As String
            Get
                Return ResourceManager.GetString("ConsultaOrden", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ConsultaPrograma() As String
            Get
                Return ResourceManager.GetString("ConsultaPrograma", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ControlProduccion() As String
            Get
                Return ResourceManager.GetString("ControlProduccion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CorreccionColgado() As String
            Get
                Return ResourceManager.GetString("CorreccionColgado", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property CorregirPrograma() As String
            Get
                Return ResourceManager.GetString("CorregirPrograma", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property DescolgadoReproceso() As String
            Get
                Return ResourceManager.GetString("DescolgadoReproceso", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property FormadePagos() As String
            Get
                Return ResourceManager.GetString("FormadePagos", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property GR_Rechazo() As String
            Get
                Return ResourceManager.GetString("GR_Rechazo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property GuiadeRecepcion() As String
            Get
                Return ResourceManager.GetString("GuiadeRecepcion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InformeControlCalidad() As String
            Get
                Return ResourceManager.GetString("InformeControlCalidad", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InformeControlProduccion() As String
            Get
                Return ResourceManager.GetString("InformeControlProduccion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InformeDetallado() As String
            Get
                Return ResourceManager.GetString("InformeDetallado", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property InformeProduccion() As String
            Get
                Return ResourceManager.GetString("InformeProduccion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property IngresarControlCalidad() As String
            Get
                Return ResourceManager.GetString("IngresarControlCalidad", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property IngresoColgado() As String
            Get
                Return ResourceManager.GetString("IngresoColgado", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property IngresoDescolgado() As String
            Get
                Return ResourceManager.GetString("IngresoDescolgado", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property IngresoPrograma() As String
            Get
                Return ResourceManager.GetString("IngresoPrograma", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ListadoControlPrograma() As String
            Get
                Return ResourceManager.GetString("ListadoControlPrograma", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ListadoControlRecepcion() As String
            Get
                Return ResourceManager.GetString("ListadoControlRecepcion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MenuArchivo() As String
            Get
                Return ResourceManager.GetString("MenuArchivo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MenuControlCalidad() As String
            Get
                Return ResourceManager.GetString("MenuControlCalidad", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MenuMaestro() As String
            Get
                Return ResourceManager.GetString("MenuMaestro", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MenuMantencion() As String
            Get
                Return ResourceManager.GetString("MenuMantencion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MenuProduccion() As String
            Get
                Return ResourceManager.GetString("MenuProduccion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MenuPrograma() As String
            Get
                Return ResourceManager.GetString("MenuPrograma", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property MenuRecepcion() As String
            Get
                Return ResourceManager.GetString("MenuRecepcion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property OrdendeTrabajo() As String
            Get
                Return ResourceManager.GetString("OrdendeTrabajo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Parametros() As String
            Get
                Return ResourceManager.GetString("Parametros", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Privilegio() As String
            Get
                Return ResourceManager.GetString("Privilegio", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ProcesoAuxiliarColgado() As String
            Get
                Return ResourceManager.GetString("ProcesoAuxiliarColgado", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ProcesoAuxiliarDescolgado() As String
            Get
                Return ResourceManager.GetString("ProcesoAuxiliarDescolgado", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ProcesoAuxiliarGPDetalle() As String
            Get
                Return ResourceManager.GetString("ProcesoAuxiliarGPDetalle", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ProcesoAuxiliarGPMasivo() As String
            Get
                Return ResourceManager.GetString("ProcesoAuxiliarGPMasivo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ProduccionProcesoAuxiliarGPInforme() As String
            Get
                Return ResourceManager.GetString("ProduccionProcesoAuxiliarGPInforme", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ProduccionProcesoAuxiliarInformeColgado() As String
            Get
                Return ResourceManager.GetString("ProduccionProcesoAuxiliarInformeColgado", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ProduccionProcesoAuxiliarInformeDescolgado() As String
            Get
                Return ResourceManager.GetString("ProduccionProcesoAuxiliarInformeDescolgado", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Productos() As String
            Get
                Return ResourceManager.GetString("Productos", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Region() As String
            Get
                Return ResourceManager.GetString("Region", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Reproceso() As String
            Get
                Return ResourceManager.GetString("Reproceso", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Turnos() As String
            Get
                Return ResourceManager.GetString("Turnos", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Usuarios() As String
            Get
                Return ResourceManager.GetString("Usuarios", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Vendedores() As String
            Get
                Return ResourceManager.GetString("Vendedores", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property Vigas() As String
            Get
                Return ResourceManager.GetString("Vigas", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
