Option Strict On
Option Explicit On


Namespace My.Resources
    
    '''<summary>
    '''  Clase de recurso fuertemente tipado, para buscar cadenas traducidas, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class msgCliente
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Control_Recepcion.msgCliente", GetType(msgCliente).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Reemplaza la propiedad CurrentUICulture del subproceso actual para todas las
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
        
        Friend Shared ReadOnly Property errorClienteExiste() As String
            Get
                Return ResourceManager.GetString("errorClienteExiste", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ErrorCodigo() As String
            Get
                Return ResourceManager.GetString("ErrorCodigo", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property errorContacto() As String
            Get
                Return ResourceManager.GetString("errorContacto", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property errorDireccion() As String
            Get
                Return ResourceManager.GetString("errorDireccion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ErrorNomFantansia() As String
            Get
                Return ResourceManager.GetString("ErrorNomFantansia", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property errorPExpress() As String
            Get
                Return ResourceManager.GetString("errorPExpress", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property errorPNormal() As String
            Get
                Return ResourceManager.GetString("errorPNormal", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ErrorRazonSocial() As String
            Get
                Return ResourceManager.GetString("ErrorRazonSocial", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property errorRestaurarInformacion() As String
            Get
                Return ResourceManager.GetString("errorRestaurarInformacion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property errorRut() As String
            Get
                Return ResourceManager.GetString("errorRut", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property errorTelContacto() As String
            Get
                Return ResourceManager.GetString("errorTelContacto", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property ErrorTelefono() As String
            Get
                Return ResourceManager.GetString("ErrorTelefono", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmNombreFormrioIG() As String
            Get
                Return ResourceManager.GetString("frmNombreFormrioIG", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property frmNombreFormulario() As String
            Get
                Return ResourceManager.GetString("frmNombreFormulario", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgCondVenta() As String
            Get
                Return ResourceManager.GetString("msgCondVenta", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgGiro() As String
            Get
                Return ResourceManager.GetString("msgGiro", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgNombreFormularioFacturacion() As String
            Get
                Return ResourceManager.GetString("msgNombreFormularioFacturacion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgNombreFormularioProceso() As String
            Get
                Return ResourceManager.GetString("msgNombreFormularioProceso", resourceCulture)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''  Clase de recurso fuertemente tipado, para buscar cadenas traducidas, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class msgFormulario
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Control_Recepcion.msgFormulario", GetType(msgFormulario).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Reemplaza la propiedad CurrentUICulture del subproceso actual para todas las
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
        
        Friend Shared ReadOnly Property msgConsIngrGuia() As String
            Get
                Return ResourceManager.GetString("msgConsIngrGuia", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgCorregirPrograma() As String
            Get
                Return ResourceManager.GetString("msgCorregirPrograma", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgInformeGenerarProc() As String
            Get
                Return ResourceManager.GetString("msgInformeGenerarProc", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgInformeProduccion() As String
            Get
                Return ResourceManager.GetString("msgInformeProduccion", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgInformeProduccionProcColgado() As String
            Get
                Return ResourceManager.GetString("msgInformeProduccionProcColgado", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgInformeProduccionProcDescolgado() As String
            Get
                Return ResourceManager.GetString("msgInformeProduccionProcDescolgado", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgIngrPrograma() As String
            Get
                Return ResourceManager.GetString("msgIngrPrograma", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgMantCliente() As String
            Get
                Return ResourceManager.GetString("msgMantCliente", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgMantColgado() As String
            Get
                Return ResourceManager.GetString("msgMantColgado", resourceCulture)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''  Clase de recurso fuertemente tipado, para buscar cadenas traducidas, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class msgIGuia
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Control_Recepcion.msgIGuia", GetType(msgIGuia).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Reemplaza la propiedad CurrentUICulture del subproceso actual para todas las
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
        
        Friend Shared ReadOnly Property msgDetalle() As String
            Get
                Return ResourceManager.GetString("msgDetalle", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgDocReferencia() As String
            Get
                Return ResourceManager.GetString("msgDocReferencia", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgErrorExistente() As String
            Get
                Return ResourceManager.GetString("msgErrorExistente", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgIngresoGuiaCorrecto() As String
            Get
                Return ResourceManager.GetString("msgIngresoGuiaCorrecto", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgLafechaDebeSerMayor() As String
            Get
                Return ResourceManager.GetString("msgLafechaDebeSerMayor", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgLafechaorgura() As String
            Get
                Return ResourceManager.GetString("msgLafechaorgura", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgPendiente() As String
            Get
                Return ResourceManager.GetString("msgPendiente", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgRelacionDatos() As String
            Get
                Return ResourceManager.GetString("msgRelacionDatos", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgRut() As String
            Get
                Return ResourceManager.GetString("msgRut", resourceCulture)
            End Get
        End Property
    End Class
    
    '''<summary>
    '''  Clase de recurso fuertemente tipado, para buscar cadenas traducidas, etc.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Resources.Tools.StronglyTypedResourceBuilder", "4.0.0.0"),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Class msgOT
        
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
                    Dim temp As Global.System.Resources.ResourceManager = New Global.System.Resources.ResourceManager("Control_Recepcion.msgOT", GetType(msgOT).Assembly)
                    resourceMan = temp
                End If
                Return resourceMan
            End Get
        End Property
        
        '''<summary>
        '''  Reemplaza la propiedad CurrentUICulture del subproceso actual para todas las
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
        
        Friend Shared ReadOnly Property msgFaltaCondicionVenta() As String
            Get
                Return ResourceManager.GetString("msgFaltaCondicionVenta", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgFaltaDespacho() As String
            Get
                Return ResourceManager.GetString("msgFaltaDespacho", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgFaltaDireccionFlete() As String
            Get
                Return ResourceManager.GetString("msgFaltaDireccionFlete", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgFaltaPrecio() As String
            Get
                Return ResourceManager.GetString("msgFaltaPrecio", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgFaltaServicio() As String
            Get
                Return ResourceManager.GetString("msgFaltaServicio", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgFaltaValorFlete() As String
            Get
                Return ResourceManager.GetString("msgFaltaValorFlete", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgGrabadoExitoso() As String
            Get
                Return ResourceManager.GetString("msgGrabadoExitoso", resourceCulture)
            End Get
        End Property
        
        Friend Shared ReadOnly Property msgGuiaNoExiste() As String
            Get
                Return ResourceManager.GetString("msgGuiaNoExiste", resourceCulture)
            End Get
        End Property
    End Class
End Namespace
