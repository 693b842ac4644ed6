Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsLanbeto
    
    ''' <summary>
    ''' The binding name and namespace here must match the service description. Every SOAP action
    ''' and request namespace below uses the same namespace, so changing one without the others
    ''' makes the server reject the requests. DebuggerStepThrough makes step-into skip these
    ''' members. DesignerCategory "code" keeps the designer from opening the class as a component
    ''' surface.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="wsLanbeToSoap", [Namespace]:="http://tempuri.org/")>  _
    Public Class wsLanbeTo
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' There is one completion callback per operation. Each is created on its first
        ''' asynchronous call and then reused, so later calls don't allocate a new delegate. A field
        ''' that is still Nothing only means that operation has not yet been started asynchronously
        ''' on this instance.
        ''' </summary>
        Private EstaActivoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Holds the delegate for OnObtenerVersionOperationCompleted once ObtenerVersionAsync has
        ''' run. Both ObtenerVersionAsync overloads end up using this one field.
        ''' </summary>
        Private ObtenerVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Every GuardaBitacoraVersionAsync call on this instance shares this callback, whatever
        ''' userState it carries. The state travels separately through InvokeAsync and comes back in
        ''' the event arguments.
        ''' </summary>
        Private GuardaBitacoraVersionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves only the argument-less ObtenerActualizacionesAsync. The Hist, V2 and V3 variants
        ''' below each keep their own field and handler, so their completions never cross.
        ''' </summary>
        Private ObtenerActualizacionesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Leads to the handler that wraps the clsCampoReestriccion array reply in typed event
        ''' arguments.
        ''' </summary>
        Private ObtenerCamposReestriccionesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Leads to a handler that builds plain AsyncCompletedEventArgs, because MarcarDescargado
        ''' has no reply value to carry.
        ''' </summary>
        Private MarcarDescargadoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The handler for MarcarInstalado, like every Marcar handler, reports only Error,
        ''' Cancelled and UserState.
        ''' </summary>
        Private MarcarInstaladoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Leads to the result-less handler for MarcarReinstalar.
        ''' </summary>
        Private MarcarReinstalarOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves MarcarProcesandoAsync. The QuitarProcesando callback that undoes it is a separate
        ''' field two entries below.
        ''' </summary>
        Private MarcarProcesandoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves MarcarErrorAsync, whose calls carry a fourth string, DescError, and still return
        ''' nothing.
        ''' </summary>
        Private MarcarErrorOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Leads to the result-less handler for QuitarProcesando.
        ''' </summary>
        Private QuitarProcesandoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is the one callback in the Marcar and Procesando group whose handler builds typed
        ''' arguments, because ValidaProcesado replies with a Boolean.
        ''' </summary>
        Private ValidaProcesadoOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Leads to OnObtenerActualizacionesHistOperationCompleted and so to
        ''' ObtenerActualizacionesHistCompletedEventArgs.
        ''' </summary>
        Private ObtenerActualizacionesHistOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Keeping V2 in its own field means a V2 completion raises only the V2 event, even though
        ''' V3 returns the same Actualizacion array type.
        ''' </summary>
        Private ObtenerActualizacionesV2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves ObtenerActualizacionesV3Async alone, so it raises
        ''' ObtenerActualizacionesV3Completed and never the V2 event.
        ''' </summary>
        Private ObtenerActualizacionesV3OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Leads to the handler that passes on the RutasDescarga array reply.
        ''' </summary>
        Private ObtenerRutasActualizacionesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Leads to the handler that passes on the Boolean reply of AutentificarDominioLogin.
        ''' </summary>
        Private AutentificarDominioLoginOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves EjecutarReporteAsync, whose reply is a String.
        ''' </summary>
        Private EjecutarReporteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Kept apart from the EjecutarReporte field so that each report operation fires its own
        ''' Completed event.
        ''' </summary>
        Private EjecutarReporte2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves the unfiltered ObtenerReportesAsync.
        ''' </summary>
        Private ObtenerReportesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves ObtenerReportes2Async, the report list narrowed by the Objeto and Tipo integers.
        ''' </summary>
        Private ObtenerReportes2OperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves ObtenerReportesXUsuarioAsync, keyed by an Integer user.
        ''' </summary>
        Private ObtenerReportesXUsuarioOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves ObtenerModulosAsync, keyed by idUsuario.
        ''' </summary>
        Private ObtenerModulosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves the argument-less ObtenerRolesAsync.
        ''' </summary>
        Private ObtenerRolesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves the argument-less ObtenerUsuariosAsync.
        ''' </summary>
        Private ObtenerUsuariosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves BuscarUsuarioAsync, the Tipo and Dato search over users.
        ''' </summary>
        Private BuscarUsuarioOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves BuscarRolesAsync, the same Tipo and Dato search over roles.
        ''' </summary>
        Private BuscarRolesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves ObtenerPermisosAsync, which returns a Permiso array.
        ''' </summary>
        Private ObtenerPermisosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves ObtenerUsuariosXRolAsync.
        ''' </summary>
        Private ObtenerUsuariosXRolOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its handler passes on the Integer reply of CrearRol.
        ''' </summary>
        Private CrearRolOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Its handler passes on the Integer reply of CrearUsuario.
        ''' </summary>
        Private CrearUsuarioOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The underscore here matches the operation name Modifica_Usuario and the handler
        ''' OnModifica_UsuarioOperationCompleted.
        ''' </summary>
        Private Modifica_UsuarioOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Leads to a result-less handler, because EliminaRol returns nothing.
        ''' </summary>
        Private EliminaRolOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Leads to a result-less handler, because ModificaRol returns nothing.
        ''' </summary>
        Private ModificaRolOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves Actualiza_PermisosAsync. It is distinct from the ActualizaPermisosReportes field
        ''' below, although both send Permiso arrays.
        ''' </summary>
        Private Actualiza_PermisosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves ActualizaPermisosReportesAsync with a result-less handler.
        ''' </summary>
        Private ActualizaPermisosReportesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves BorrarPermisosReportesAsync with a result-less handler.
        ''' </summary>
        Private BorrarPermisosReportesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves the argument-less ObtenerTodosModulosAsync.
        ''' </summary>
        Private ObtenerTodosModulosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves ObtenerTodosModulosLikeAsync, which sends a Modulo string.
        ''' </summary>
        Private ObtenerTodosModulosLikeOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves GuardarPermisosEspecialesAsync with a result-less handler.
        ''' </summary>
        Private GuardarPermisosEspecialesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves GuardarTiposPermisosEspecialesAsync with a result-less handler.
        ''' </summary>
        Private GuardarTiposPermisosEspecialesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves CrearModuloAsync. No key comes back through its handler.
        ''' </summary>
        Private CrearModuloOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves EditarModuloAsync with a result-less handler.
        ''' </summary>
        Private EditarModuloOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves CrearReporteAsync with a result-less handler.
        ''' </summary>
        Private CrearReporteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves EditarReporteAsync with a result-less handler.
        ''' </summary>
        Private EditarReporteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Leads to the handler that wraps the single Dato reply.
        ''' </summary>
        Private DatosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Leads to the handler that wraps the Usuario returned by ObtenerLogin.
        ''' </summary>
        Private ObtenerLoginOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Leads to the handler that wraps the Parametros array.
        ''' </summary>
        Private ObtenerParametrosOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Leads to the handler that wraps the Conexiones array.
        ''' </summary>
        Private ObtenerConexionesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves CrearConexionAsync with a result-less handler.
        ''' </summary>
        Private CrearConexionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Serves EditarConexionAsync with a result-less handler.
        ''' </summary>
        Private EditarConexionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Leads to the handler that wraps the single Actualizaciones object, not an array.
        ''' </summary>
        Private ActualizacionOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Leads to the handler that wraps the PermisosEspeciales reply.
        ''' </summary>
        Private ObtenerPermisosEspecialesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Leads to the handler that wraps the TipoPermisoEspecial array.
        ''' </summary>
        Private ObtenerTiposPermisosEspecialesOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Leads to the handler that wraps the Boolean reply of ValidaModulo.
        ''' </summary>
        Private ValidaModuloOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' This is True once the choice of credentials is settled, either because calling code set
        ''' UseDefaultCredentials or because the constructor's URL was not local. While it is False,
        ''' the Url setter may switch default credentials off on its own.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        ''' <summary>
        ''' The constructor reads the endpoint from settings and decides whether default credentials
        ''' are switched on automatically.
        ''' </summary>
        Public Sub New()
            ' The base constructor runs before the settings value is assigned. By the time the Url
            ' setter below runs, the base class already exists and can hold the address.
            MyBase.New
            ' The endpoint comes from the application settings, so pointing the client at another
            ' server is a settings change. The assignment goes through the shadowed Url property
            ' below rather than straight to the base, so that property's credential rule runs here
            ' as well.
            Me.Url = My.MySettings.Default.Validaciones_wsLanbeto_wsLanbeTo
            ' A localhost address on a port of 1024 or above gets default credentials
            ' automatically. Any other address leaves the base default unchanged.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' Writing through the shadowed property also sets the explicit-choice flag to True
                ' as a side effect. That is why the next line has to come after this one. In the
                ' reverse order the flag would stay True, and the Url setter could never switch
                ' these credentials off again.
                Me.UseDefaultCredentials = true
                ' Resetting the flag means default credentials count as automatic. A later move to
                ' a non-local Url will then turn them off.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local URL the flag is set as if the caller had chosen. After that,
                ' later Url changes never alter UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        ''' <summary>
        ''' This shadows the base Url so that moving away from a local address can undo credentials
        ''' that were switched on automatically. It only works when callers go through this class's
        ''' type, because the base property is hidden, not overridden.
        ''' </summary>
        Public Shadows Property Url() As String
            Get
                ' Reads pass straight through. The shadow adds behaviour only when the address is
                ' written.
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the old address was local, credentials were
                ' never set explicitly, and the new address is not local. Moving from
                ' localhost:8080 to a remote host turns default credentials off. Moving from
                ' localhost:8080 to localhost:9090 leaves them on.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes the base property directly so the explicit-choice flag stays
                    ' False. Going through the shadowed property would mark it True.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The base value is replaced only after the check, because the check reads the old
                ' address from MyBase.Url.
                MyBase.Url = value
            End Set
        End Property
        
        ''' <summary>
        ''' Any assignment from calling code, True or False, marks the choice as explicit. From then
        ''' on the Url setter never overrides it.
        ''' </summary>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                ' Returns whatever the base currently holds, including a value the Url setter
                ' switched off automatically.
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                ' The base is written first so that the value is in place before the flag records
                ' the choice.
                MyBase.UseDefaultCredentials = value
                ' The flag is set even when the assigned value equals the current one. Assigning
                ' the existing value therefore still locks the setting against later Url changes.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        ''' <summary>
        ''' Each Completed event fires once per asynchronous call, including calls that failed or
        ''' were cancelled, so handlers must look at Error and Cancelled before reading a result.
        ''' InvokeAsync raises the event through the synchronization context captured when the call
        ''' started, so a call started on a Windows Forms thread completes on that thread.
        ''' </summary>
        Public Event EstaActivoCompleted As EstaActivoCompletedEventHandler
        
        Public Event ObtenerVersionCompleted As ObtenerVersionCompletedEventHandler
        
        Public Event GuardaBitacoraVersionCompleted As GuardaBitacoraVersionCompletedEventHandler
        
        Public Event ObtenerActualizacionesCompleted As ObtenerActualizacionesCompletedEventHandler
        
        Public Event ObtenerCamposReestriccionesCompleted As ObtenerCamposReestriccionesCompletedEventHandler
        
        Public Event MarcarDescargadoCompleted As MarcarDescargadoCompletedEventHandler
        
        Public Event MarcarInstaladoCompleted As MarcarInstaladoCompletedEventHandler
        
        Public Event MarcarReinstalarCompleted As MarcarReinstalarCompletedEventHandler
        
        Public Event MarcarProcesandoCompleted As MarcarProcesandoCompletedEventHandler
        
        Public Event MarcarErrorCompleted As MarcarErrorCompletedEventHandler
        
        Public Event QuitarProcesandoCompleted As QuitarProcesandoCompletedEventHandler
        
        Public Event ValidaProcesadoCompleted As ValidaProcesadoCompletedEventHandler
        
        Public Event ObtenerActualizacionesHistCompleted As ObtenerActualizacionesHistCompletedEventHandler
        
        Public Event ObtenerActualizacionesV2Completed As ObtenerActualizacionesV2CompletedEventHandler
        
        Public Event ObtenerActualizacionesV3Completed As ObtenerActualizacionesV3CompletedEventHandler
        
        Public Event ObtenerRutasActualizacionesCompleted As ObtenerRutasActualizacionesCompletedEventHandler
        
        Public Event AutentificarDominioLoginCompleted As AutentificarDominioLoginCompletedEventHandler
        
        Public Event EjecutarReporteCompleted As EjecutarReporteCompletedEventHandler
        
        Public Event EjecutarReporte2Completed As EjecutarReporte2CompletedEventHandler
        
        Public Event ObtenerReportesCompleted As ObtenerReportesCompletedEventHandler
        
        Public Event ObtenerReportes2Completed As ObtenerReportes2CompletedEventHandler
        
        Public Event ObtenerReportesXUsuarioCompleted As ObtenerReportesXUsuarioCompletedEventHandler
        
        Public Event ObtenerModulosCompleted As ObtenerModulosCompletedEventHandler
        
        Public Event ObtenerRolesCompleted As ObtenerRolesCompletedEventHandler
        
        Public Event ObtenerUsuariosCompleted As ObtenerUsuariosCompletedEventHandler
        
        Public Event BuscarUsuarioCompleted As BuscarUsuarioCompletedEventHandler
        
        Public Event BuscarRolesCompleted As BuscarRolesCompletedEventHandler
        
        Public Event ObtenerPermisosCompleted As ObtenerPermisosCompletedEventHandler
        
        Public Event ObtenerUsuariosXRolCompleted As ObtenerUsuariosXRolCompletedEventHandler
        
        Public Event CrearRolCompleted As CrearRolCompletedEventHandler
        
        Public Event CrearUsuarioCompleted As CrearUsuarioCompletedEventHandler
        
        Public Event Modifica_UsuarioCompleted As Modifica_UsuarioCompletedEventHandler
        
        Public Event EliminaRolCompleted As EliminaRolCompletedEventHandler
        
        Public Event ModificaRolCompleted As ModificaRolCompletedEventHandler
        
        Public Event Actualiza_PermisosCompleted As Actualiza_PermisosCompletedEventHandler
        
        Public Event ActualizaPermisosReportesCompleted As ActualizaPermisosReportesCompletedEventHandler
        
        Public Event BorrarPermisosReportesCompleted As BorrarPermisosReportesCompletedEventHandler
        
        Public Event ObtenerTodosModulosCompleted As ObtenerTodosModulosCompletedEventHandler
        
        Public Event ObtenerTodosModulosLikeCompleted As ObtenerTodosModulosLikeCompletedEventHandler
        
        Public Event GuardarPermisosEspecialesCompleted As GuardarPermisosEspecialesCompletedEventHandler
        
        Public Event GuardarTiposPermisosEspecialesCompleted As GuardarTiposPermisosEspecialesCompletedEventHandler
        
        Public Event CrearModuloCompleted As CrearModuloCompletedEventHandler
        
        Public Event EditarModuloCompleted As EditarModuloCompletedEventHandler
        
        Public Event CrearReporteCompleted As CrearReporteCompletedEventHandler
        
        Public Event EditarReporteCompleted As EditarReporteCompletedEventHandler
        
        Public Event DatosCompleted As DatosCompletedEventHandler
        
        Public Event ObtenerLoginCompleted As ObtenerLoginCompletedEventHandler
        
        Public Event ObtenerParametrosCompleted As ObtenerParametrosCompletedEventHandler
        
        Public Event ObtenerConexionesCompleted As ObtenerConexionesCompletedEventHandler
        
        Public Event CrearConexionCompleted As CrearConexionCompletedEventHandler
        
        Public Event EditarConexionCompleted As EditarConexionCompletedEventHandler
        
        Public Event ActualizacionCompleted As ActualizacionCompletedEventHandler
        
        Public Event ObtenerPermisosEspecialesCompleted As ObtenerPermisosEspecialesCompletedEventHandler
        
        Public Event ObtenerTiposPermisosEspecialesCompleted As ObtenerTiposPermisosEspecialesCompletedEventHandler
        
        Public Event ValidaModuloCompleted As ValidaModuloCompletedEventHandler
        
        ''' <summary>
        ''' In wrapped document/literal style the request element is named after the operation and
        ''' each parameter name becomes a child element name. Renaming the method or a parameter
        ''' therefore changes the message the server receives, even though Visual Basic callers
        ''' still compile.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EstaActivo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EstaActivo() As Boolean
            ' Invoke looks up this method's serialization metadata by the name string, which must
            ' match the method name exactly. New Object(-1) {} has upper bound -1, so it is an
            ' empty array with zero elements: the operation takes no arguments.
            Dim results() As Object = Me.Invoke("EstaActivo", New Object(-1) {})
            ' results(0) holds the reply. If the reply carries no value, CType turns Nothing into
            ' False, which looks the same as the service answering False.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState, so the call can only be targeted by
        ''' CancelAsync(Nothing).
        ''' </summary>
        Public Overloads Sub EstaActivoAsync()
            ' Only the one-argument overload builds the callback and starts the call. This one
            ' adds nothing but the Nothing state.
            Me.EstaActivoAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' This returns at once, and the answer arrives through EstaActivoCompleted. userState
        ''' comes back unchanged in the event arguments and is also the key CancelAsync uses, so
        ''' concurrent calls need distinct state objects.
        ''' </summary>
        Public Overloads Sub EstaActivoAsync(ByVal userState As Object)
            ' The delegate is created on first use and kept for the life of the instance.
            If (Me.EstaActivoOperationCompleted Is Nothing) Then
                ' If two threads make the first call at the same moment, both may assign here.
                ' Either delegate works, since both point at the same handler.
                Me.EstaActivoOperationCompleted = AddressOf Me.OnEstaActivoOperationCompleted
            End If
            ' The operation name and argument array must match the synchronous call exactly,
            ' because both go through the same metadata lookup.
            Me.InvokeAsync("EstaActivo", New Object(-1) {}, Me.EstaActivoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This runs for every completion of EstaActivoAsync: success, failure or cancellation.
        ''' </summary>
        Private Sub OnEstaActivoOperationCompleted(ByVal arg As Object)
            ' EstaActivoCompletedEvent is the hidden backing field of the event. Nothing means no
            ' handler is attached, and the outcome is then dropped without building event
            ' arguments.
            If (Not (Me.EstaActivoCompletedEvent) Is Nothing) Then
                ' The base class passes InvokeCompletedEventArgs to callbacks registered through
                ' InvokeAsync, which is why the cast from Object is made here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed on unchanged. When the call
                ' succeeded, Results holds the Boolean reply in slot 0.
                RaiseEvent EstaActivoCompleted(Me, New EstaActivoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The reply is deserialized into VersionApp, whose fields must keep the element names the
        ''' service sends. A missing element leaves that field at its default.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerVersion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerVersion(ByVal Modulo As String) As VersionApp
            ' Modulo goes out as the single child element Modulo. A Nothing string is still
            ' accepted here and sent as an absent value.
            Dim results() As Object = Me.Invoke("ObtenerVersion", New Object() {Modulo})
            ' CType passes Nothing through unchanged, so callers must allow for a Nothing
            ' VersionApp as well as a filled one.
            Return CType(results(0),VersionApp)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState. It suits callers that never cancel this particular
        ''' request.
        ''' </summary>
        Public Overloads Sub ObtenerVersionAsync(ByVal Modulo As String)
            Me.ObtenerVersionAsync(Modulo, Nothing)
        End Sub
        
        Public Overloads Sub ObtenerVersionAsync(ByVal Modulo As String, ByVal userState As Object)
            ' Only the first ObtenerVersionAsync call on this instance creates the delegate. Every
            ' later call finds the field set and reuses it.
            If (Me.ObtenerVersionOperationCompleted Is Nothing) Then
                Me.ObtenerVersionOperationCompleted = AddressOf Me.OnObtenerVersionOperationCompleted
            End If
            ' Modulo is placed in a fresh one-element array, matching the synchronous call.
            ' InvokeAsync returns before the server answers, and the outcome reaches
            ' OnObtenerVersionOperationCompleted.
            Me.InvokeAsync("ObtenerVersion", New Object() {Modulo}, Me.ObtenerVersionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler wraps the raw Results array in ObtenerVersionCompletedEventArgs so handlers
        ''' can read a typed reply.
        ''' </summary>
        Private Sub OnObtenerVersionOperationCompleted(ByVal arg As Object)
            ' Reading the event's backing field skips all work when nothing is subscribed to
            ' ObtenerVersionCompleted.
            If (Not (Me.ObtenerVersionCompletedEvent) Is Nothing) Then
                ' The cast assumes the argument is the InvokeCompletedEventArgs that the base
                ' class hands to callbacks registered through InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results goes in as a whole array. The VersionApp is at index 0 when the call
                ' succeeded.
                RaiseEvent ObtenerVersionCompleted(Me, New ObtenerVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GuardaBitacoraVersion sends four strings in the fixed order Maquina, DirIps, Modulo,
        ''' Version, and gets a Boolean back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardaBitacoraVersion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GuardaBitacoraVersion(ByVal Maquina As String, ByVal DirIps As String, ByVal Modulo As String, ByVal Version As String) As Boolean
            ' Invoke pairs array entries with the method's parameters by position. Swapping two
            ' entries would put each value under the other's element name without any compile
            ' error.
            Dim results() As Object = Me.Invoke("GuardaBitacoraVersion", New Object() {Maquina, DirIps, Modulo, Version})
            ' A missing reply reads as False here, the same as an explicit refusal.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards all four strings unchanged and adds Nothing as userState.
        ''' </summary>
        Public Overloads Sub GuardaBitacoraVersionAsync(ByVal Maquina As String, ByVal DirIps As String, ByVal Modulo As String, ByVal Version As String)
            ' The argument order here must match the five-argument overload, or values would reach
            ' the wrong element names.
            Me.GuardaBitacoraVersionAsync(Maquina, DirIps, Modulo, Version, Nothing)
        End Sub
        
        Public Overloads Sub GuardaBitacoraVersionAsync(ByVal Maquina As String, ByVal DirIps As String, ByVal Modulo As String, ByVal Version As String, ByVal userState As Object)
            ' The callback is created once per instance, the same way as for every operation in
            ' this class.
            If (Me.GuardaBitacoraVersionOperationCompleted Is Nothing) Then
                Me.GuardaBitacoraVersionOperationCompleted = AddressOf Me.OnGuardaBitacoraVersionOperationCompleted
            End If
            ' The array slots run 0 Maquina, 1 DirIps, 2 Modulo, 3 Version. InvokeAsync pairs them
            ' with parameter names in that order.
            Me.InvokeAsync("GuardaBitacoraVersion", New Object() {Maquina, DirIps, Modulo, Version}, Me.GuardaBitacoraVersionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardaBitacoraVersionOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the Boolean reply of an asynchronous GuardaBitacoraVersion call
            ' is simply discarded.
            If (Not (Me.GuardaBitacoraVersionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments receive the raw Results array. The Boolean at index 0 is
                ' read from there.
                RaiseEvent GuardaBitacoraVersionCompleted(Me, New GuardaBitacoraVersionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ObtenerActualizaciones takes no arguments and returns an Actualizacion array for all
        ''' machines. The Hist, V2 and V3 variants take Maquina instead.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerActualizaciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerActualizaciones() As Actualizacion()
            ' An empty argument array matches this operation's lack of parameters. Passing even
            ' one element would not match the method's metadata.
            Dim results() As Object = Me.Invoke("ObtenerActualizaciones", New Object(-1) {})
            ' The array may come back empty or as Nothing, so check both before indexing or
            ' looping.
            Return CType(results(0),Actualizacion())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ObtenerActualizacionesAsync()
            Me.ObtenerActualizacionesAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' This overload carries only userState, because the operation itself has no arguments.
        ''' </summary>
        Public Overloads Sub ObtenerActualizacionesAsync(ByVal userState As Object)
            If (Me.ObtenerActualizacionesOperationCompleted Is Nothing) Then
                Me.ObtenerActualizacionesOperationCompleted = AddressOf Me.OnObtenerActualizacionesOperationCompleted
            End If
            ' Both the operation name and the empty array repeat the synchronous call, so both
            ' paths send the same request.
            Me.InvokeAsync("ObtenerActualizaciones", New Object(-1) {}, Me.ObtenerActualizacionesOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerActualizacionesOperationCompleted(ByVal arg As Object)
            ' The Actualizacion array reply is dropped here if no handler is attached.
            If (Not (Me.ObtenerActualizacionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments hold the Actualizacion array from Results at index 0.
                RaiseEvent ObtenerActualizacionesCompleted(Me, New ObtenerActualizacionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The reply is a clsCampoReestriccion array for the given Modulo. The element type name is
        ''' kept exactly as the service spells it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerCamposReestricciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerCamposReestricciones(ByVal Modulo As String) As clsCampoReestriccion()
            ' Modulo is the only child element of the request.
            Dim results() As Object = Me.Invoke("ObtenerCamposReestricciones", New Object() {Modulo})
            ' A reply with no elements may come back as an empty array or as Nothing. Callers must
            ' check both before looping.
            Return CType(results(0),clsCampoReestriccion())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ObtenerCamposReestriccionesAsync(ByVal Modulo As String)
            Me.ObtenerCamposReestriccionesAsync(Modulo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Modulo is held in the argument array until the request is sent.
        ''' </summary>
        Public Overloads Sub ObtenerCamposReestriccionesAsync(ByVal Modulo As String, ByVal userState As Object)
            If (Me.ObtenerCamposReestriccionesOperationCompleted Is Nothing) Then
                Me.ObtenerCamposReestriccionesOperationCompleted = AddressOf Me.OnObtenerCamposReestriccionesOperationCompleted
            End If
            ' This uses the same name and arguments as the synchronous
            ' ObtenerCamposReestricciones, so both produce the same message.
            Me.InvokeAsync("ObtenerCamposReestricciones", New Object() {Modulo}, Me.ObtenerCamposReestriccionesOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerCamposReestriccionesOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event arguments are built.
            If (Not (Me.ObtenerCamposReestriccionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The clsCampoReestriccion array travels inside Results at index 0.
                RaiseEvent ObtenerCamposReestriccionesCompleted(Me, New ObtenerCamposReestriccionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' MarcarDescargado is a Sub, so no value comes back. A server-side failure surfaces as an
        ''' exception from Invoke rather than as a return flag. It shares the MD5, Maquina, Tipo
        ''' parameter order with the other Marcar calls, QuitarProcesando and ValidaProcesado.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MarcarDescargado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MarcarDescargado(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String)
            ' The results array is ignored because the operation has no return value.
            Me.Invoke("MarcarDescargado", New Object() {MD5, Maquina, Tipo})
        End Sub
        
        ''' <summary>
        ''' As with every overload without userState, Nothing is passed as the state.
        ''' </summary>
        Public Overloads Sub MarcarDescargadoAsync(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String)
            ' The three strings pass through in their original order. Changing the order here
            ' would swap element contents on the wire.
            Me.MarcarDescargadoAsync(MD5, Maquina, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' MD5, Maquina and Tipo fill array slots 0, 1 and 2 in the call below.
        ''' </summary>
        Public Overloads Sub MarcarDescargadoAsync(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String, ByVal userState As Object)
            ' The callback is created on the first use of MarcarDescargadoAsync only.
            If (Me.MarcarDescargadoOperationCompleted Is Nothing) Then
                Me.MarcarDescargadoOperationCompleted = AddressOf Me.OnMarcarDescargadoOperationCompleted
            End If
            ' No reply value is expected, but the call is still tracked by userState until it
            ' completes.
            Me.InvokeAsync("MarcarDescargado", New Object() {MD5, Maquina, Tipo}, Me.MarcarDescargadoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' This handler builds plain AsyncCompletedEventArgs because there is no result to carry.
        ''' Only Error and Cancelled tell the handler how the call ended.
        ''' </summary>
        Private Sub OnMarcarDescargadoOperationCompleted(ByVal arg As Object)
            ' Without a subscriber the outcome, including any Error, is never seen by calling
            ' code.
            If (Not (Me.MarcarDescargadoCompletedEvent) Is Nothing) Then
                ' invokeArgs is read only for Error, Cancelled and UserState. Its Results are not
                ' used for this operation.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' AsyncCompletedEventArgs has no result slot, so a success shows only as Error
                ' being Nothing and Cancelled being False.
                RaiseEvent MarcarDescargadoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' MarcarInstalado uses the same three arguments in the same order as MarcarDescargado.
        ''' Keep the values identical across these calls when they refer to the same item.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MarcarInstalado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MarcarInstalado(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String)
            ' Like every void operation here, the returned array is ignored. Success means Invoke
            ' returned without throwing.
            Me.Invoke("MarcarInstalado", New Object() {MD5, Maquina, Tipo})
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub MarcarInstaladoAsync(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String)
            Me.MarcarInstaladoAsync(MD5, Maquina, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument order matches the synchronous MarcarInstalado exactly.
        ''' </summary>
        Public Overloads Sub MarcarInstaladoAsync(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.MarcarInstaladoOperationCompleted Is Nothing) Then
                Me.MarcarInstaladoOperationCompleted = AddressOf Me.OnMarcarInstaladoOperationCompleted
            End If
            ' The array is built per call, so a later call never changes the values of a request
            ' still pending.
            Me.InvokeAsync("MarcarInstalado", New Object() {MD5, Maquina, Tipo}, Me.MarcarInstaladoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Like MarcarDescargado, this completion carries no result, so a handler learns of a
        ''' failure only through Error.
        ''' </summary>
        Private Sub OnMarcarInstaladoOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, completion of MarcarInstalado is silent, even when it failed.
            If (Not (Me.MarcarInstaladoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only the outcome flags and the state are passed on.
                RaiseEvent MarcarInstaladoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' MarcarReinstalar has the same three-string shape as the other Marcar calls. Only the
        ''' operation name tells them apart on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MarcarReinstalar", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MarcarReinstalar(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String)
            ' The three-string array has the same layout as MarcarDescargado. Only the operation
            ' name makes this a different request.
            Me.Invoke("MarcarReinstalar", New Object() {MD5, Maquina, Tipo})
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub MarcarReinstalarAsync(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String)
            Me.MarcarReinstalarAsync(MD5, Maquina, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' MD5, Maquina and Tipo take slots 0 to 2, then userState goes to InvokeAsync separately.
        ''' </summary>
        Public Overloads Sub MarcarReinstalarAsync(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.MarcarReinstalarOperationCompleted Is Nothing) Then
                Me.MarcarReinstalarOperationCompleted = AddressOf Me.OnMarcarReinstalarOperationCompleted
            End If
            ' The name string must stay MarcarReinstalar. Any other Marcar name would still
            ' compile and send a different operation.
            Me.InvokeAsync("MarcarReinstalar", New Object() {MD5, Maquina, Tipo}, Me.MarcarReinstalarOperationCompleted, userState)
        End Sub
        
        Private Sub OnMarcarReinstalarOperationCompleted(ByVal arg As Object)
            ' An unsubscribed MarcarReinstalarCompleted means the completion is ignored.
            If (Not (Me.MarcarReinstalarCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs, because there is no reply to carry.
                RaiseEvent MarcarReinstalarCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SOAP action and the Invoke name below both spell MarcarProcesando. A mismatch
        ''' between them would break the call at run time, not at compile time.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MarcarProcesando", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MarcarProcesando(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String)
            ' No value comes back. A failure surfaces only as an exception from Invoke.
            Me.Invoke("MarcarProcesando", New Object() {MD5, Maquina, Tipo})
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub MarcarProcesandoAsync(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String)
            Me.MarcarProcesandoAsync(MD5, Maquina, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' The same three values can later be given to QuitarProcesando, which uses the identical
        ''' parameter order.
        ''' </summary>
        Public Overloads Sub MarcarProcesandoAsync(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.MarcarProcesandoOperationCompleted Is Nothing) Then
                Me.MarcarProcesandoOperationCompleted = AddressOf Me.OnMarcarProcesandoOperationCompleted
            End If
            ' The request goes out in the background, and the result-less handler fires when it
            ' finishes.
            Me.InvokeAsync("MarcarProcesando", New Object() {MD5, Maquina, Tipo}, Me.MarcarProcesandoOperationCompleted, userState)
        End Sub
        
        Private Sub OnMarcarProcesandoOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when MarcarProcesandoCompleted has no handler.
            If (Not (Me.MarcarProcesandoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only Error, Cancelled and UserState reach the handler.
                RaiseEvent MarcarProcesandoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' MarcarError is the one Marcar operation with a fourth parameter. Its wrapped request
        ''' therefore has four child elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MarcarError", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub MarcarError(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String, ByVal DescError As String)
            ' DescError takes slot 3, after the three values shared with the other Marcar calls.
            Me.Invoke("MarcarError", New Object() {MD5, Maquina, Tipo, DescError})
        End Sub
        
        ''' <summary>
        ''' Passes the four values on and supplies Nothing as the fifth argument.
        ''' </summary>
        Public Overloads Sub MarcarErrorAsync(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String, ByVal DescError As String)
            Me.MarcarErrorAsync(MD5, Maquina, Tipo, DescError, Nothing)
        End Sub
        
        ''' <summary>
        ''' This overload takes userState as its fifth argument, after DescError. The four-argument
        ''' overload above fills it with Nothing.
        ''' </summary>
        Public Overloads Sub MarcarErrorAsync(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String, ByVal DescError As String, ByVal userState As Object)
            ' The callback is created on the first use of MarcarErrorAsync only.
            If (Me.MarcarErrorOperationCompleted Is Nothing) Then
                Me.MarcarErrorOperationCompleted = AddressOf Me.OnMarcarErrorOperationCompleted
            End If
            ' The four-element array matches the synchronous MarcarError exactly.
            Me.InvokeAsync("MarcarError", New Object() {MD5, Maquina, Tipo, DescError}, Me.MarcarErrorOperationCompleted, userState)
        End Sub
        
        Private Sub OnMarcarErrorOperationCompleted(ByVal arg As Object)
            ' No subscriber, no event.
            If (Not (Me.MarcarErrorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' DescError is not echoed back, so a handler that needs it must keep it in
                ' userState.
                RaiseEvent MarcarErrorCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' QuitarProcesando takes the same MD5, Maquina and Tipo values that were given to
        ''' MarcarProcesando.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/QuitarProcesando", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub QuitarProcesando(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String)
            ' Uses the MD5, Maquina, Tipo layout shared with the Marcar calls, under its own
            ' operation name.
            Me.Invoke("QuitarProcesando", New Object() {MD5, Maquina, Tipo})
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub QuitarProcesandoAsync(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String)
            Me.QuitarProcesandoAsync(MD5, Maquina, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument order must match QuitarProcesando, or the values would land under the wrong
        ''' element names.
        ''' </summary>
        Public Overloads Sub QuitarProcesandoAsync(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.QuitarProcesandoOperationCompleted Is Nothing) Then
                Me.QuitarProcesandoOperationCompleted = AddressOf Me.OnQuitarProcesandoOperationCompleted
            End If
            ' The request goes out in the background, and completion comes through
            ' QuitarProcesandoCompleted.
            Me.InvokeAsync("QuitarProcesando", New Object() {MD5, Maquina, Tipo}, Me.QuitarProcesandoOperationCompleted, userState)
        End Sub
        
        Private Sub OnQuitarProcesandoOperationCompleted(ByVal arg As Object)
            ' The completion is dropped when no handler is attached.
            If (Not (Me.QuitarProcesandoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No reply is passed on, only the outcome flags and the state.
                RaiseEvent QuitarProcesandoCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ValidaProcesado is the only call in this group that returns a value. A missing reply
        ''' reads as False, the same as a negative answer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ValidaProcesado", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidaProcesado(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String) As Boolean
            ' The same three-string layout as the Marcar calls, but this operation returns a value
            ' in slot 0.
            Dim results() As Object = Me.Invoke("ValidaProcesado", New Object() {MD5, Maquina, Tipo})
            ' With Option Strict Off, CType converts the boxed reply at index 0 to Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ValidaProcesadoAsync(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String)
            Me.ValidaProcesadoAsync(MD5, Maquina, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' The argument order is MD5, Maquina, Tipo, the same as the synchronous call.
        ''' </summary>
        Public Overloads Sub ValidaProcesadoAsync(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String, ByVal userState As Object)
            If (Me.ValidaProcesadoOperationCompleted Is Nothing) Then
                Me.ValidaProcesadoOperationCompleted = AddressOf Me.OnValidaProcesadoOperationCompleted
            End If
            ' The Boolean answer arrives later inside ValidaProcesadoCompletedEventArgs, not as a
            ' return value here.
            Me.InvokeAsync("ValidaProcesado", New Object() {MD5, Maquina, Tipo}, Me.ValidaProcesadoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike the other handlers in this group, this one passes Results on, because
        ''' ValidaProcesado has a Boolean reply.
        ''' </summary>
        Private Sub OnValidaProcesadoOperationCompleted(ByVal arg As Object)
            ' Unsubscribed completions are dropped, including the Boolean reply.
            If (Not (Me.ValidaProcesadoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed whole, so the typed arguments can expose the Boolean at index
                ' 0.
                RaiseEvent ValidaProcesadoCompleted(Me, New ValidaProcesadoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The Hist, V2 and V3 operations all take Maquina and return Actualizacion arrays with the
        ''' same client type. Only the operation name and SOAP action differ, so each Invoke string
        ''' must stay paired with its own method.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerActualizacionesHist", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerActualizacionesHist(ByVal Maquina As String) As Actualizacion()
            ' Maquina is the only child element of the request.
            Dim results() As Object = Me.Invoke("ObtenerActualizacionesHist", New Object() {Maquina})
            ' The Actualizacion array may be empty or Nothing.
            Return CType(results(0),Actualizacion())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ObtenerActualizacionesHistAsync(ByVal Maquina As String)
            Me.ObtenerActualizacionesHistAsync(Maquina, Nothing)
        End Sub
        
        ''' <summary>
        ''' Hist has its own callback and event, so its completions never arrive through the V2 or
        ''' V3 events.
        ''' </summary>
        Public Overloads Sub ObtenerActualizacionesHistAsync(ByVal Maquina As String, ByVal userState As Object)
            If (Me.ObtenerActualizacionesHistOperationCompleted Is Nothing) Then
                Me.ObtenerActualizacionesHistOperationCompleted = AddressOf Me.OnObtenerActualizacionesHistOperationCompleted
            End If
            ' The name string ObtenerActualizacionesHist picks this operation. The argument array
            ' looks exactly like the V2 and V3 ones.
            Me.InvokeAsync("ObtenerActualizacionesHist", New Object() {Maquina}, Me.ObtenerActualizacionesHistOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerActualizacionesHistOperationCompleted(ByVal arg As Object)
            ' No subscriber means the array reply is discarded.
            If (Not (Me.ObtenerActualizacionesHistCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments get the Actualizacion array from Results at index 0.
                RaiseEvent ObtenerActualizacionesHistCompleted(Me, New ObtenerActualizacionesHistCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This attribute differs from the Hist and V3 ones only in the operation name and SOAP
        ''' action. Both must say V2.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerActualizacionesV2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerActualizacionesV2(ByVal Maquina As String) As Actualizacion()
            ' Maquina is the only child element of the request.
            Dim results() As Object = Me.Invoke("ObtenerActualizacionesV2", New Object() {Maquina})
            ' The array comes back as received and may be empty or Nothing.
            Return CType(results(0),Actualizacion())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ObtenerActualizacionesV2Async(ByVal Maquina As String)
            Me.ObtenerActualizacionesV2Async(Maquina, Nothing)
        End Sub
        
        ''' <summary>
        ''' The V2 callback is kept separate from the V3 one, so each version raises only its own
        ''' event.
        ''' </summary>
        Public Overloads Sub ObtenerActualizacionesV2Async(ByVal Maquina As String, ByVal userState As Object)
            If (Me.ObtenerActualizacionesV2OperationCompleted Is Nothing) Then
                Me.ObtenerActualizacionesV2OperationCompleted = AddressOf Me.OnObtenerActualizacionesV2OperationCompleted
            End If
            ' The name string must stay ObtenerActualizacionesV2 to match the attribute above.
            Me.InvokeAsync("ObtenerActualizacionesV2", New Object() {Maquina}, Me.ObtenerActualizacionesV2OperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerActualizacionesV2OperationCompleted(ByVal arg As Object)
            ' Completions without a subscriber are dropped.
            If (Not (Me.ObtenerActualizacionesV2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The V2 array reply travels in Results at index 0.
                RaiseEvent ObtenerActualizacionesV2Completed(Me, New ObtenerActualizacionesV2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The V3 SOAP action and the Invoke name below must change together.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerActualizacionesV3", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerActualizacionesV3(ByVal Maquina As String) As Actualizacion()
            ' Maquina is the only child element of the request.
            Dim results() As Object = Me.Invoke("ObtenerActualizacionesV3", New Object() {Maquina})
            ' Same client type as V2, so callers can switch between versions without changing how
            ' they read the array.
            Return CType(results(0),Actualizacion())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ObtenerActualizacionesV3Async(ByVal Maquina As String)
            Me.ObtenerActualizacionesV3Async(Maquina, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is created on the first use of ObtenerActualizacionesV3Async only.
        ''' </summary>
        Public Overloads Sub ObtenerActualizacionesV3Async(ByVal Maquina As String, ByVal userState As Object)
            If (Me.ObtenerActualizacionesV3OperationCompleted Is Nothing) Then
                Me.ObtenerActualizacionesV3OperationCompleted = AddressOf Me.OnObtenerActualizacionesV3OperationCompleted
            End If
            ' Same argument shape as V2. Only the name string decides which server operation runs.
            Me.InvokeAsync("ObtenerActualizacionesV3", New Object() {Maquina}, Me.ObtenerActualizacionesV3OperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerActualizacionesV3OperationCompleted(ByVal arg As Object)
            ' No handler, no event.
            If (Not (Me.ObtenerActualizacionesV3CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The V3 array reply travels in Results at index 0.
                RaiseEvent ObtenerActualizacionesV3Completed(Me, New ObtenerActualizacionesV3CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ObtenerRutasActualizaciones takes no arguments and returns a RutasDescarga array, which
        ''' may be empty or Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerRutasActualizaciones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerRutasActualizaciones() As RutasDescarga()
            ' The empty array matches an operation with no parameters.
            Dim results() As Object = Me.Invoke("ObtenerRutasActualizaciones", New Object(-1) {})
            ' The RutasDescarga array is handed back unchanged.
            Return CType(results(0),RutasDescarga())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ObtenerRutasActualizacionesAsync()
            Me.ObtenerRutasActualizacionesAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' This overload carries only userState, because the operation has no arguments.
        ''' </summary>
        Public Overloads Sub ObtenerRutasActualizacionesAsync(ByVal userState As Object)
            If (Me.ObtenerRutasActualizacionesOperationCompleted Is Nothing) Then
                Me.ObtenerRutasActualizacionesOperationCompleted = AddressOf Me.OnObtenerRutasActualizacionesOperationCompleted
            End If
            ' The empty argument array repeats the synchronous call exactly.
            Me.InvokeAsync("ObtenerRutasActualizaciones", New Object(-1) {}, Me.ObtenerRutasActualizacionesOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerRutasActualizacionesOperationCompleted(ByVal arg As Object)
            ' Unsubscribed completions are dropped.
            If (Not (Me.ObtenerRutasActualizacionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The RutasDescarga array is read from Results at index 0.
                RaiseEvent ObtenerRutasActualizacionesCompleted(Me, New ObtenerRutasActualizacionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' AutentificarDominioLogin sends four strings in the fixed order rutaDominio, strDominio,
        ''' strUsuario, strContrasena. Each becomes an element of that name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/AutentificarDominioLogin", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AutentificarDominioLogin(ByVal rutaDominio As String, ByVal strDominio As String, ByVal strUsuario As String, ByVal strContrasena As String) As Boolean
            ' Slots 0 to 3 hold rutaDominio, strDominio, strUsuario and strContrasena, in the
            ' order of the element names.
            Dim results() As Object = Me.Invoke("AutentificarDominioLogin", New Object() {rutaDominio, strDominio, strUsuario, strContrasena})
            ' A missing reply reads as False, so a False result can't be told apart from an empty
            ' answer.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards the four strings and adds Nothing as userState.
        ''' </summary>
        Public Overloads Sub AutentificarDominioLoginAsync(ByVal rutaDominio As String, ByVal strDominio As String, ByVal strUsuario As String, ByVal strContrasena As String)
            Me.AutentificarDominioLoginAsync(rutaDominio, strDominio, strUsuario, strContrasena, Nothing)
        End Sub
        
        ''' <summary>
        ''' The credentials are held in the argument array until the call completes, and userState
        ''' is returned unchanged with the outcome.
        ''' </summary>
        Public Overloads Sub AutentificarDominioLoginAsync(ByVal rutaDominio As String, ByVal strDominio As String, ByVal strUsuario As String, ByVal strContrasena As String, ByVal userState As Object)
            ' The callback is created on the first use of AutentificarDominioLoginAsync only.
            If (Me.AutentificarDominioLoginOperationCompleted Is Nothing) Then
                Me.AutentificarDominioLoginOperationCompleted = AddressOf Me.OnAutentificarDominioLoginOperationCompleted
            End If
            ' The same four-element array as the synchronous call, sent in the background.
            Me.InvokeAsync("AutentificarDominioLogin", New Object() {rutaDominio, strDominio, strUsuario, strContrasena}, Me.AutentificarDominioLoginOperationCompleted, userState)
        End Sub
        
        Private Sub OnAutentificarDominioLoginOperationCompleted(ByVal arg As Object)
            ' An unsubscribed login completion is dropped, so no caller sees the Boolean.
            If (Not (Me.AutentificarDominioLoginCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean answer travels in Results at index 0.
                RaiseEvent AutentificarDominioLoginCompleted(Me, New AutentificarDominioLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' EjecutarReporte serializes the whole Reportes object plus the Resultados array as child
        ''' elements, and returns the reply as a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EjecutarReporte", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EjecutarReporte(ByVal rpt As Reportes, ByVal Valores() As Resultados) As String
            ' rpt and Valores go in that order. An array of Nothing elements is still sent as an
            ' array.
            Dim results() As Object = Me.Invoke("EjecutarReporte", New Object() {rpt, Valores})
            ' The String is handed back as received, so Nothing and an empty string both have to
            ' be expected.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub EjecutarReporteAsync(ByVal rpt As Reportes, ByVal Valores() As Resultados)
            Me.EjecutarReporteAsync(rpt, Valores, Nothing)
        End Sub
        
        ''' <summary>
        ''' rpt and Valores are stored in the argument array as references. Changing them before the
        ''' request is written changes what is sent.
        ''' </summary>
        Public Overloads Sub EjecutarReporteAsync(ByVal rpt As Reportes, ByVal Valores() As Resultados, ByVal userState As Object)
            If (Me.EjecutarReporteOperationCompleted Is Nothing) Then
                Me.EjecutarReporteOperationCompleted = AddressOf Me.OnEjecutarReporteOperationCompleted
            End If
            ' The same two-element array as the synchronous call.
            Me.InvokeAsync("EjecutarReporte", New Object() {rpt, Valores}, Me.EjecutarReporteOperationCompleted, userState)
        End Sub
        
        Private Sub OnEjecutarReporteOperationCompleted(ByVal arg As Object)
            ' Unsubscribed completions are dropped.
            If (Not (Me.EjecutarReporteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String reply travels in Results at index 0.
                RaiseEvent EjecutarReporteCompleted(Me, New EjecutarReporteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' EjecutarReporte2 takes an Integer and a String, unlike EjecutarReporte, which takes a
        ''' Reportes object and an array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EjecutarReporte2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EjecutarReporte2(ByVal Conexion As Integer, ByVal Store As String) As String
            ' The Integer is boxed into the Object array, so a mismatched order still compiles and
            ' fails only on the server.
            Dim results() As Object = Me.Invoke("EjecutarReporte2", New Object() {Conexion, Store})
            ' The String is returned as received and may be Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub EjecutarReporte2Async(ByVal Conexion As Integer, ByVal Store As String)
            Me.EjecutarReporte2Async(Conexion, Store, Nothing)
        End Sub
        
        ''' <summary>
        ''' Conexion comes first and Store second, the reverse of ObtenerParametros.
        ''' </summary>
        Public Overloads Sub EjecutarReporte2Async(ByVal Conexion As Integer, ByVal Store As String, ByVal userState As Object)
            If (Me.EjecutarReporte2OperationCompleted Is Nothing) Then
                Me.EjecutarReporte2OperationCompleted = AddressOf Me.OnEjecutarReporte2OperationCompleted
            End If
            ' Conexion is boxed into the array the same way as in the synchronous call.
            Me.InvokeAsync("EjecutarReporte2", New Object() {Conexion, Store}, Me.EjecutarReporte2OperationCompleted, userState)
        End Sub
        
        Private Sub OnEjecutarReporte2OperationCompleted(ByVal arg As Object)
            ' No handler, no event.
            If (Not (Me.EjecutarReporte2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String reply is read from Results at index 0.
                RaiseEvent EjecutarReporte2Completed(Me, New EjecutarReporte2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ObtenerReportes returns every Reportes entry with no filter. ObtenerReportes2 and
        ''' ObtenerReportesXUsuario narrow the list.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerReportes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerReportes() As Reportes()
            ' The empty array matches the absence of any filter parameters.
            Dim results() As Object = Me.Invoke("ObtenerReportes", New Object(-1) {})
            ' Every report comes back in one array. An empty list may arrive as Nothing.
            Return CType(results(0),Reportes())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ObtenerReportesAsync()
            Me.ObtenerReportesAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' This overload carries only userState.
        ''' </summary>
        Public Overloads Sub ObtenerReportesAsync(ByVal userState As Object)
            If (Me.ObtenerReportesOperationCompleted Is Nothing) Then
                Me.ObtenerReportesOperationCompleted = AddressOf Me.OnObtenerReportesOperationCompleted
            End If
            ' The request is sent in the background with no arguments.
            Me.InvokeAsync("ObtenerReportes", New Object(-1) {}, Me.ObtenerReportesOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerReportesOperationCompleted(ByVal arg As Object)
            ' Unsubscribed completions are dropped.
            If (Not (Me.ObtenerReportesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Reportes array travels in Results at index 0.
                RaiseEvent ObtenerReportesCompleted(Me, New ObtenerReportesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The two Integer parameters become the elements Objeto and Tipo.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerReportes2", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerReportes2(ByVal Objeto As Integer, ByVal Tipo As Integer) As Reportes()
            ' For example, ObtenerReportes2(5, 2) sends Objeto as 5 and Tipo as 2. Swapping them
            ' still compiles.
            Dim results() As Object = Me.Invoke("ObtenerReportes2", New Object() {Objeto, Tipo})
            ' The result has the same Reportes type as the unfiltered ObtenerReportes.
            Return CType(results(0),Reportes())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ObtenerReportes2Async(ByVal Objeto As Integer, ByVal Tipo As Integer)
            Me.ObtenerReportes2Async(Objeto, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' Objeto stays first and Tipo second, matching the synchronous call.
        ''' </summary>
        Public Overloads Sub ObtenerReportes2Async(ByVal Objeto As Integer, ByVal Tipo As Integer, ByVal userState As Object)
            If (Me.ObtenerReportes2OperationCompleted Is Nothing) Then
                Me.ObtenerReportes2OperationCompleted = AddressOf Me.OnObtenerReportes2OperationCompleted
            End If
            ' Both Integers are boxed into the array exactly as in ObtenerReportes2.
            Me.InvokeAsync("ObtenerReportes2", New Object() {Objeto, Tipo}, Me.ObtenerReportes2OperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerReportes2OperationCompleted(ByVal arg As Object)
            ' Unsubscribed completions are dropped.
            If (Not (Me.ObtenerReportes2CompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The filtered Reportes array travels in Results at index 0.
                RaiseEvent ObtenerReportes2Completed(Me, New ObtenerReportes2CompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The Integer parameter becomes the single element Usuario.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerReportesXUsuario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerReportesXUsuario(ByVal Usuario As Integer) As Reportes()
            ' Usuario is boxed and sent, including a value of 0.
            Dim results() As Object = Me.Invoke("ObtenerReportesXUsuario", New Object() {Usuario})
            ' The reply is a Reportes array of the same type as the unfiltered list.
            Return CType(results(0),Reportes())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ObtenerReportesXUsuarioAsync(ByVal Usuario As Integer)
            Me.ObtenerReportesXUsuarioAsync(Usuario, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is created on the first use of ObtenerReportesXUsuarioAsync only.
        ''' </summary>
        Public Overloads Sub ObtenerReportesXUsuarioAsync(ByVal Usuario As Integer, ByVal userState As Object)
            If (Me.ObtenerReportesXUsuarioOperationCompleted Is Nothing) Then
                Me.ObtenerReportesXUsuarioOperationCompleted = AddressOf Me.OnObtenerReportesXUsuarioOperationCompleted
            End If
            ' The same one-element array as the synchronous call.
            Me.InvokeAsync("ObtenerReportesXUsuario", New Object() {Usuario}, Me.ObtenerReportesXUsuarioOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerReportesXUsuarioOperationCompleted(ByVal arg As Object)
            ' No handler, no event.
            If (Not (Me.ObtenerReportesXUsuarioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Reportes array is read from Results at index 0.
                RaiseEvent ObtenerReportesXUsuarioCompleted(Me, New ObtenerReportesXUsuarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' idUsuario is the single Integer element, and the reply is a Modulos array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerModulos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerModulos(ByVal idUsuario As Integer) As Modulos()
            ' idUsuario is boxed and always sent, including 0.
            Dim results() As Object = Me.Invoke("ObtenerModulos", New Object() {idUsuario})
            ' The same Modulos type that ObtenerTodosModulos returns.
            Return CType(results(0),Modulos())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ObtenerModulosAsync(ByVal idUsuario As Integer)
            Me.ObtenerModulosAsync(idUsuario, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is created on the first use of ObtenerModulosAsync only.
        ''' </summary>
        Public Overloads Sub ObtenerModulosAsync(ByVal idUsuario As Integer, ByVal userState As Object)
            If (Me.ObtenerModulosOperationCompleted Is Nothing) Then
                Me.ObtenerModulosOperationCompleted = AddressOf Me.OnObtenerModulosOperationCompleted
            End If
            ' The same one-element array as the synchronous call.
            Me.InvokeAsync("ObtenerModulos", New Object() {idUsuario}, Me.ObtenerModulosOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerModulosOperationCompleted(ByVal arg As Object)
            ' Unsubscribed completions are dropped.
            If (Not (Me.ObtenerModulosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Modulos array travels in Results at index 0.
                RaiseEvent ObtenerModulosCompleted(Me, New ObtenerModulosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' An operation without parameters, so the wrapped request element is empty.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerRoles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerRoles() As Rol()
            ' The empty array matches the operation's lack of parameters.
            Dim results() As Object = Me.Invoke("ObtenerRoles", New Object(-1) {})
            ' The Rol array may be empty or Nothing.
            Return CType(results(0),Rol())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ObtenerRolesAsync()
            Me.ObtenerRolesAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' This overload carries only userState.
        ''' </summary>
        Public Overloads Sub ObtenerRolesAsync(ByVal userState As Object)
            If (Me.ObtenerRolesOperationCompleted Is Nothing) Then
                Me.ObtenerRolesOperationCompleted = AddressOf Me.OnObtenerRolesOperationCompleted
            End If
            ' Sent in the background with no arguments.
            Me.InvokeAsync("ObtenerRoles", New Object(-1) {}, Me.ObtenerRolesOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerRolesOperationCompleted(ByVal arg As Object)
            ' Unsubscribed completions are dropped.
            If (Not (Me.ObtenerRolesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Rol array travels in Results at index 0.
                RaiseEvent ObtenerRolesCompleted(Me, New ObtenerRolesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ObtenerUsuarios returns all users. BuscarUsuario and ObtenerUsuariosXRol return filtered
        ''' lists of the same Usuario type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerUsuarios", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerUsuarios() As Usuario()
            ' No arguments are sent.
            Dim results() As Object = Me.Invoke("ObtenerUsuarios", New Object(-1) {})
            ' Returns the same Usuario type as BuscarUsuario and ObtenerUsuariosXRol.
            Return CType(results(0),Usuario())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ObtenerUsuariosAsync()
            Me.ObtenerUsuariosAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' This overload carries only userState.
        ''' </summary>
        Public Overloads Sub ObtenerUsuariosAsync(ByVal userState As Object)
            If (Me.ObtenerUsuariosOperationCompleted Is Nothing) Then
                Me.ObtenerUsuariosOperationCompleted = AddressOf Me.OnObtenerUsuariosOperationCompleted
            End If
            ' The same empty array as the synchronous call.
            Me.InvokeAsync("ObtenerUsuarios", New Object(-1) {}, Me.ObtenerUsuariosOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerUsuariosOperationCompleted(ByVal arg As Object)
            ' No handler, no event.
            If (Not (Me.ObtenerUsuariosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Usuario array is read from Results at index 0.
                RaiseEvent ObtenerUsuariosCompleted(Me, New ObtenerUsuariosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' BuscarUsuario sends Tipo as an Integer and Dato as a String, in that order. BuscarRoles
        ''' has the same shape.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BuscarUsuario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BuscarUsuario(ByVal Tipo As Integer, ByVal Dato As String) As Usuario()
            ' Tipo fills slot 0 as a boxed Integer and Dato fills slot 1.
            Dim results() As Object = Me.Invoke("BuscarUsuario", New Object() {Tipo, Dato})
            ' The matching users come back as an array, possibly empty or Nothing.
            Return CType(results(0),Usuario())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub BuscarUsuarioAsync(ByVal Tipo As Integer, ByVal Dato As String)
            Me.BuscarUsuarioAsync(Tipo, Dato, Nothing)
        End Sub
        
        ''' <summary>
        ''' Tipo stays first and Dato second, the same as in BuscarRoles.
        ''' </summary>
        Public Overloads Sub BuscarUsuarioAsync(ByVal Tipo As Integer, ByVal Dato As String, ByVal userState As Object)
            If (Me.BuscarUsuarioOperationCompleted Is Nothing) Then
                Me.BuscarUsuarioOperationCompleted = AddressOf Me.OnBuscarUsuarioOperationCompleted
            End If
            ' The same two-element array as the synchronous call.
            Me.InvokeAsync("BuscarUsuario", New Object() {Tipo, Dato}, Me.BuscarUsuarioOperationCompleted, userState)
        End Sub
        
        Private Sub OnBuscarUsuarioOperationCompleted(ByVal arg As Object)
            ' Unsubscribed completions are dropped.
            If (Not (Me.BuscarUsuarioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Usuario array travels in Results at index 0.
                RaiseEvent BuscarUsuarioCompleted(Me, New BuscarUsuarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' BuscarRoles has the same Tipo and Dato pair as BuscarUsuario but returns a Rol array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BuscarRoles", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function BuscarRoles(ByVal Tipo As Integer, ByVal Dato As String) As Rol()
            ' The same Tipo and Dato layout as BuscarUsuario, under the name BuscarRoles.
            Dim results() As Object = Me.Invoke("BuscarRoles", New Object() {Tipo, Dato})
            ' The reply is a Rol array, not Usuario.
            Return CType(results(0),Rol())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub BuscarRolesAsync(ByVal Tipo As Integer, ByVal Dato As String)
            Me.BuscarRolesAsync(Tipo, Dato, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is created on the first use of BuscarRolesAsync only.
        ''' </summary>
        Public Overloads Sub BuscarRolesAsync(ByVal Tipo As Integer, ByVal Dato As String, ByVal userState As Object)
            If (Me.BuscarRolesOperationCompleted Is Nothing) Then
                Me.BuscarRolesOperationCompleted = AddressOf Me.OnBuscarRolesOperationCompleted
            End If
            ' The name string alone separates this request from BuscarUsuario, which has the same
            ' argument shape.
            Me.InvokeAsync("BuscarRoles", New Object() {Tipo, Dato}, Me.BuscarRolesOperationCompleted, userState)
        End Sub
        
        Private Sub OnBuscarRolesOperationCompleted(ByVal arg As Object)
            ' No handler, no event.
            If (Not (Me.BuscarRolesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Rol array is read from Results at index 0.
                RaiseEvent BuscarRolesCompleted(Me, New BuscarRolesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ObtenerPermisos takes two Integers, Tipo then Clave. Both are always serialized, so zero
        ''' goes out as 0 rather than being omitted.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerPermisos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerPermisos(ByVal Tipo As Integer, ByVal Clave As Integer) As Permiso()
            ' Tipo fills slot 0 and Clave fills slot 1. For example, ObtenerPermisos(1, 7) sends
            ' Tipo 1 and Clave 7.
            Dim results() As Object = Me.Invoke("ObtenerPermisos", New Object() {Tipo, Clave})
            ' The Permiso array uses the same type that Actualiza_Permisos and
            ' ActualizaPermisosReportes send back.
            Return CType(results(0),Permiso())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ObtenerPermisosAsync(ByVal Tipo As Integer, ByVal Clave As Integer)
            Me.ObtenerPermisosAsync(Tipo, Clave, Nothing)
        End Sub
        
        ''' <summary>
        ''' Tipo stays before Clave, as in the synchronous call.
        ''' </summary>
        Public Overloads Sub ObtenerPermisosAsync(ByVal Tipo As Integer, ByVal Clave As Integer, ByVal userState As Object)
            If (Me.ObtenerPermisosOperationCompleted Is Nothing) Then
                Me.ObtenerPermisosOperationCompleted = AddressOf Me.OnObtenerPermisosOperationCompleted
            End If
            ' Both Integers are boxed into the array exactly as in ObtenerPermisos.
            Me.InvokeAsync("ObtenerPermisos", New Object() {Tipo, Clave}, Me.ObtenerPermisosOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerPermisosOperationCompleted(ByVal arg As Object)
            ' Unsubscribed completions are dropped.
            If (Not (Me.ObtenerPermisosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Permiso array travels in Results at index 0.
                RaiseEvent ObtenerPermisosCompleted(Me, New ObtenerPermisosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ObtenerUsuariosXRol takes the role as an Integer named rol, even though EliminaRol and
        ''' ModificaRol take a whole Rol object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerUsuariosXRol", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerUsuariosXRol(ByVal rol As Integer) As Usuario()
            ' The Integer goes out under the element name rol.
            Dim results() As Object = Me.Invoke("ObtenerUsuariosXRol", New Object() {rol})
            ' The reply is the same Usuario array type as ObtenerUsuarios.
            Return CType(results(0),Usuario())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ObtenerUsuariosXRolAsync(ByVal rol As Integer)
            Me.ObtenerUsuariosXRolAsync(rol, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is created on the first use of ObtenerUsuariosXRolAsync only.
        ''' </summary>
        Public Overloads Sub ObtenerUsuariosXRolAsync(ByVal rol As Integer, ByVal userState As Object)
            If (Me.ObtenerUsuariosXRolOperationCompleted Is Nothing) Then
                Me.ObtenerUsuariosXRolOperationCompleted = AddressOf Me.OnObtenerUsuariosXRolOperationCompleted
            End If
            ' The same one-element array as the synchronous call.
            Me.InvokeAsync("ObtenerUsuariosXRol", New Object() {rol}, Me.ObtenerUsuariosXRolOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerUsuariosXRolOperationCompleted(ByVal arg As Object)
            ' No handler, no event.
            If (Not (Me.ObtenerUsuariosXRolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Usuario array is read from Results at index 0.
                RaiseEvent ObtenerUsuariosXRolCompleted(Me, New ObtenerUsuariosXRolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CrearRol returns an Integer. If the reply carries no value, CType turns Nothing into 0.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CrearRol", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CrearRol(ByVal NuevoRol As Rol) As Integer
            ' The whole Rol object goes out under the element name NuevoRol.
            Dim results() As Object = Me.Invoke("CrearRol", New Object() {NuevoRol})
            ' The Integer is converted from the boxed reply at index 0.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub CrearRolAsync(ByVal NuevoRol As Rol)
            Me.CrearRolAsync(NuevoRol, Nothing)
        End Sub
        
        ''' <summary>
        ''' The Rol is held by reference in the argument array until the request is serialized.
        ''' </summary>
        Public Overloads Sub CrearRolAsync(ByVal NuevoRol As Rol, ByVal userState As Object)
            If (Me.CrearRolOperationCompleted Is Nothing) Then
                Me.CrearRolOperationCompleted = AddressOf Me.OnCrearRolOperationCompleted
            End If
            ' The same one-element array as the synchronous CrearRol.
            Me.InvokeAsync("CrearRol", New Object() {NuevoRol}, Me.CrearRolOperationCompleted, userState)
        End Sub
        
        Private Sub OnCrearRolOperationCompleted(ByVal arg As Object)
            ' Without a subscriber, the Integer from an asynchronous CrearRol is lost.
            If (Not (Me.CrearRolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer reply travels in Results at index 0.
                RaiseEvent CrearRolCompleted(Me, New CrearRolCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CrearUsuario sends the parameter as element User, with a capital U. Modifica_Usuario
        ''' below uses lowercase user, and XML element names are case sensitive.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CrearUsuario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CrearUsuario(ByVal User As Usuario) As Integer
            ' The Usuario is serialized whole under the element User.
            Dim results() As Object = Me.Invoke("CrearUsuario", New Object() {User})
            ' As with CrearRol, a missing reply becomes 0.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub CrearUsuarioAsync(ByVal User As Usuario)
            Me.CrearUsuarioAsync(User, Nothing)
        End Sub
        
        ''' <summary>
        ''' Here the parameter is User and the state is userState, so the two names differ only in
        ''' their endings.
        ''' </summary>
        Public Overloads Sub CrearUsuarioAsync(ByVal User As Usuario, ByVal userState As Object)
            If (Me.CrearUsuarioOperationCompleted Is Nothing) Then
                Me.CrearUsuarioOperationCompleted = AddressOf Me.OnCrearUsuarioOperationCompleted
            End If
            ' The same one-element array as the synchronous CrearUsuario.
            Me.InvokeAsync("CrearUsuario", New Object() {User}, Me.CrearUsuarioOperationCompleted, userState)
        End Sub
        
        Private Sub OnCrearUsuarioOperationCompleted(ByVal arg As Object)
            ' Unsubscribed completions, and the Integer they carry, are dropped.
            If (Not (Me.CrearUsuarioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer reply travels in Results at index 0.
                RaiseEvent CrearUsuarioCompleted(Me, New CrearUsuarioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The underscore is part of the operation name and SOAP action. The parameter element is
        ''' the lowercase user.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Modifica_Usuario", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Modifica_Usuario(ByVal user As Usuario)
            ' Sends the whole Usuario and ignores the empty reply.
            Me.Invoke("Modifica_Usuario", New Object() {user})
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Modifica_UsuarioAsync(ByVal user As Usuario)
            Me.Modifica_UsuarioAsync(user, Nothing)
        End Sub
        
        ''' <summary>
        ''' The parameter named user goes to the array, and userState goes to InvokeAsync.
        ''' </summary>
        Public Overloads Sub Modifica_UsuarioAsync(ByVal user As Usuario, ByVal userState As Object)
            If (Me.Modifica_UsuarioOperationCompleted Is Nothing) Then
                Me.Modifica_UsuarioOperationCompleted = AddressOf Me.OnModifica_UsuarioOperationCompleted
            End If
            ' The same one-element array as the synchronous Modifica_Usuario.
            Me.InvokeAsync("Modifica_Usuario", New Object() {user}, Me.Modifica_UsuarioOperationCompleted, userState)
        End Sub
        
        Private Sub OnModifica_UsuarioOperationCompleted(ByVal arg As Object)
            ' No handler, no event.
            If (Not (Me.Modifica_UsuarioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' There is no reply value, so only the outcome flags and the state are passed on.
                RaiseEvent Modifica_UsuarioCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' EliminaRol sends the whole Rol object, not just a key. Every field of it is serialized.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EliminaRol", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub EliminaRol(ByVal rol As Rol)
            ' The full Rol goes under the element name rol, and no value comes back.
            Me.Invoke("EliminaRol", New Object() {rol})
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub EliminaRolAsync(ByVal rol As Rol)
            Me.EliminaRolAsync(rol, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is created on the first use of EliminaRolAsync only.
        ''' </summary>
        Public Overloads Sub EliminaRolAsync(ByVal rol As Rol, ByVal userState As Object)
            If (Me.EliminaRolOperationCompleted Is Nothing) Then
                Me.EliminaRolOperationCompleted = AddressOf Me.OnEliminaRolOperationCompleted
            End If
            ' The same one-element array as the synchronous EliminaRol.
            Me.InvokeAsync("EliminaRol", New Object() {rol}, Me.EliminaRolOperationCompleted, userState)
        End Sub
        
        Private Sub OnEliminaRolOperationCompleted(ByVal arg As Object)
            ' Unsubscribed completions are dropped, including any Error.
            If (Not (Me.EliminaRolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Success shows only as Error being Nothing and Cancelled being False.
                RaiseEvent EliminaRolCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ModificaRol sends the full Rol as well, so every field present on the client object goes
        ''' to the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ModificaRol", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ModificaRol(ByVal rol As Rol)
            ' The same single-Rol shape as EliminaRol. Only the operation name differs.
            Me.Invoke("ModificaRol", New Object() {rol})
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ModificaRolAsync(ByVal rol As Rol)
            Me.ModificaRolAsync(rol, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is created on the first use of ModificaRolAsync only.
        ''' </summary>
        Public Overloads Sub ModificaRolAsync(ByVal rol As Rol, ByVal userState As Object)
            If (Me.ModificaRolOperationCompleted Is Nothing) Then
                Me.ModificaRolOperationCompleted = AddressOf Me.OnModificaRolOperationCompleted
            End If
            ' The name string ModificaRol is what keeps this request apart from EliminaRol.
            Me.InvokeAsync("ModificaRol", New Object() {rol}, Me.ModificaRolOperationCompleted, userState)
        End Sub
        
        Private Sub OnModificaRolOperationCompleted(ByVal arg As Object)
            ' No handler, no event.
            If (Not (Me.ModificaRolCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A result-less completion.
                RaiseEvent ModificaRolCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Actualiza_Permisos sends the whole Permiso array in one call. An empty array and Nothing
        ''' are both accepted here and serialized differently.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Actualiza_Permisos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Actualiza_Permisos(ByVal Permisos() As Permiso)
            ' The array is wrapped as the single element of the argument array, so it goes out as
            ' one Permisos element.
            Me.Invoke("Actualiza_Permisos", New Object() {Permisos})
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Actualiza_PermisosAsync(ByVal Permisos() As Permiso)
            Me.Actualiza_PermisosAsync(Permisos, Nothing)
        End Sub
        
        ''' <summary>
        ''' The Permiso array is held by reference until the request is written.
        ''' </summary>
        Public Overloads Sub Actualiza_PermisosAsync(ByVal Permisos() As Permiso, ByVal userState As Object)
            If (Me.Actualiza_PermisosOperationCompleted Is Nothing) Then
                Me.Actualiza_PermisosOperationCompleted = AddressOf Me.OnActualiza_PermisosOperationCompleted
            End If
            ' The same one-element wrapper as the synchronous Actualiza_Permisos.
            Me.InvokeAsync("Actualiza_Permisos", New Object() {Permisos}, Me.Actualiza_PermisosOperationCompleted, userState)
        End Sub
        
        Private Sub OnActualiza_PermisosOperationCompleted(ByVal arg As Object)
            ' Unsubscribed completions are dropped.
            If (Not (Me.Actualiza_PermisosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No reply value, only the outcome flags and the state.
                RaiseEvent Actualiza_PermisosCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ActualizaPermisosReportes takes the same Permiso array type as Actualiza_Permisos but is
        ''' a separate operation. The two must not be swapped.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ActualizaPermisosReportes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ActualizaPermisosReportes(ByVal Permisos() As Permiso)
            ' The array is wrapped in a one-element argument array, under a different operation
            ' name from Actualiza_Permisos.
            Me.Invoke("ActualizaPermisosReportes", New Object() {Permisos})
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ActualizaPermisosReportesAsync(ByVal Permisos() As Permiso)
            Me.ActualizaPermisosReportesAsync(Permisos, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is created on the first use of ActualizaPermisosReportesAsync only.
        ''' </summary>
        Public Overloads Sub ActualizaPermisosReportesAsync(ByVal Permisos() As Permiso, ByVal userState As Object)
            If (Me.ActualizaPermisosReportesOperationCompleted Is Nothing) Then
                Me.ActualizaPermisosReportesOperationCompleted = AddressOf Me.OnActualizaPermisosReportesOperationCompleted
            End If
            ' The name string decides which of the two Permiso operations the server runs.
            Me.InvokeAsync("ActualizaPermisosReportes", New Object() {Permisos}, Me.ActualizaPermisosReportesOperationCompleted, userState)
        End Sub
        
        Private Sub OnActualizaPermisosReportesOperationCompleted(ByVal arg As Object)
            ' No handler, no event.
            If (Not (Me.ActualizaPermisosReportesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A result-less completion.
                RaiseEvent ActualizaPermisosReportesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' BorrarPermisosReportes takes IdObjeto then Tipo, both Integers, and returns nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/BorrarPermisosReportes", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub BorrarPermisosReportes(ByVal IdObjeto As Integer, ByVal Tipo As Integer)
            ' IdObjeto fills slot 0 and Tipo fills slot 1, both boxed Integers. Swapping them
            ' would still compile.
            Me.Invoke("BorrarPermisosReportes", New Object() {IdObjeto, Tipo})
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub BorrarPermisosReportesAsync(ByVal IdObjeto As Integer, ByVal Tipo As Integer)
            Me.BorrarPermisosReportesAsync(IdObjeto, Tipo, Nothing)
        End Sub
        
        ''' <summary>
        ''' IdObjeto stays before Tipo, as in the synchronous call.
        ''' </summary>
        Public Overloads Sub BorrarPermisosReportesAsync(ByVal IdObjeto As Integer, ByVal Tipo As Integer, ByVal userState As Object)
            If (Me.BorrarPermisosReportesOperationCompleted Is Nothing) Then
                Me.BorrarPermisosReportesOperationCompleted = AddressOf Me.OnBorrarPermisosReportesOperationCompleted
            End If
            ' The same two-element array as BorrarPermisosReportes.
            Me.InvokeAsync("BorrarPermisosReportes", New Object() {IdObjeto, Tipo}, Me.BorrarPermisosReportesOperationCompleted, userState)
        End Sub
        
        Private Sub OnBorrarPermisosReportesOperationCompleted(ByVal arg As Object)
            ' Unsubscribed completions are dropped.
            If (Not (Me.BorrarPermisosReportesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A result-less completion.
                RaiseEvent BorrarPermisosReportesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ObtenerTodosModulos takes no arguments and returns the same Modulos type as
        ''' ObtenerModulos.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerTodosModulos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerTodosModulos() As Modulos()
            ' No arguments, unlike ObtenerModulos, which sends idUsuario.
            Dim results() As Object = Me.Invoke("ObtenerTodosModulos", New Object(-1) {})
            ' The Modulos array may be empty or Nothing.
            Return CType(results(0),Modulos())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ObtenerTodosModulosAsync()
            Me.ObtenerTodosModulosAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' This overload carries only userState.
        ''' </summary>
        Public Overloads Sub ObtenerTodosModulosAsync(ByVal userState As Object)
            If (Me.ObtenerTodosModulosOperationCompleted Is Nothing) Then
                Me.ObtenerTodosModulosOperationCompleted = AddressOf Me.OnObtenerTodosModulosOperationCompleted
            End If
            ' The same empty array as the synchronous call.
            Me.InvokeAsync("ObtenerTodosModulos", New Object(-1) {}, Me.ObtenerTodosModulosOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerTodosModulosOperationCompleted(ByVal arg As Object)
            ' No handler, no event.
            If (Not (Me.ObtenerTodosModulosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Modulos array travels in Results at index 0.
                RaiseEvent ObtenerTodosModulosCompleted(Me, New ObtenerTodosModulosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ObtenerTodosModulosLike sends Modulo as a string. Any matching happens on the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerTodosModulosLike", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerTodosModulosLike(ByVal Modulo As String) As Modulos()
            ' Modulo is sent as typed. Any wildcard or partial-match meaning is up to the server.
            Dim results() As Object = Me.Invoke("ObtenerTodosModulosLike", New Object() {Modulo})
            ' The same Modulos array type as ObtenerTodosModulos.
            Return CType(results(0),Modulos())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ObtenerTodosModulosLikeAsync(ByVal Modulo As String)
            Me.ObtenerTodosModulosLikeAsync(Modulo, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is created on the first use of ObtenerTodosModulosLikeAsync only.
        ''' </summary>
        Public Overloads Sub ObtenerTodosModulosLikeAsync(ByVal Modulo As String, ByVal userState As Object)
            If (Me.ObtenerTodosModulosLikeOperationCompleted Is Nothing) Then
                Me.ObtenerTodosModulosLikeOperationCompleted = AddressOf Me.OnObtenerTodosModulosLikeOperationCompleted
            End If
            ' The same one-element array as the synchronous call.
            Me.InvokeAsync("ObtenerTodosModulosLike", New Object() {Modulo}, Me.ObtenerTodosModulosLikeOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerTodosModulosLikeOperationCompleted(ByVal arg As Object)
            ' Unsubscribed completions are dropped.
            If (Not (Me.ObtenerTodosModulosLikeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Modulos array is read from Results at index 0.
                RaiseEvent ObtenerTodosModulosLikeCompleted(Me, New ObtenerTodosModulosLikeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GuardarPermisosEspeciales sends a single PermisosEspeciales object, the same type that
        ''' ObtenerPermisosEspeciales returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardarPermisosEspeciales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub GuardarPermisosEspeciales(ByVal Permisos As PermisosEspeciales)
            ' One PermisosEspeciales object is serialized under the element Permisos, and nothing
            ' comes back.
            Me.Invoke("GuardarPermisosEspeciales", New Object() {Permisos})
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GuardarPermisosEspecialesAsync(ByVal Permisos As PermisosEspeciales)
            Me.GuardarPermisosEspecialesAsync(Permisos, Nothing)
        End Sub
        
        ''' <summary>
        ''' The object is held by reference until the request is written.
        ''' </summary>
        Public Overloads Sub GuardarPermisosEspecialesAsync(ByVal Permisos As PermisosEspeciales, ByVal userState As Object)
            If (Me.GuardarPermisosEspecialesOperationCompleted Is Nothing) Then
                Me.GuardarPermisosEspecialesOperationCompleted = AddressOf Me.OnGuardarPermisosEspecialesOperationCompleted
            End If
            ' The same one-element array as the synchronous call.
            Me.InvokeAsync("GuardarPermisosEspeciales", New Object() {Permisos}, Me.GuardarPermisosEspecialesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardarPermisosEspecialesOperationCompleted(ByVal arg As Object)
            ' No handler, no event.
            If (Not (Me.GuardarPermisosEspecialesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A result-less completion.
                RaiseEvent GuardarPermisosEspecialesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GuardarTiposPermisosEspeciales sends an array of TipoPermisoEspecial, the type that
        ''' ObtenerTiposPermisosEspeciales returns.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/GuardarTiposPermisosEspeciales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub GuardarTiposPermisosEspeciales(ByVal Tipos() As TipoPermisoEspecial)
            ' The TipoPermisoEspecial array goes out as the single element Tipos.
            Me.Invoke("GuardarTiposPermisosEspeciales", New Object() {Tipos})
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GuardarTiposPermisosEspecialesAsync(ByVal Tipos() As TipoPermisoEspecial)
            Me.GuardarTiposPermisosEspecialesAsync(Tipos, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is created on the first use of GuardarTiposPermisosEspecialesAsync only.
        ''' </summary>
        Public Overloads Sub GuardarTiposPermisosEspecialesAsync(ByVal Tipos() As TipoPermisoEspecial, ByVal userState As Object)
            If (Me.GuardarTiposPermisosEspecialesOperationCompleted Is Nothing) Then
                Me.GuardarTiposPermisosEspecialesOperationCompleted = AddressOf Me.OnGuardarTiposPermisosEspecialesOperationCompleted
            End If
            ' The same one-element wrapper as the synchronous call.
            Me.InvokeAsync("GuardarTiposPermisosEspeciales", New Object() {Tipos}, Me.GuardarTiposPermisosEspecialesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGuardarTiposPermisosEspecialesOperationCompleted(ByVal arg As Object)
            ' Unsubscribed completions are dropped.
            If (Not (Me.GuardarTiposPermisosEspecialesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A result-less completion.
                RaiseEvent GuardarTiposPermisosEspecialesCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CrearModulo returns nothing, unlike CrearRol and CrearUsuario, so no key comes back to
        ''' the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CrearModulo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CrearModulo(ByVal NuevoModulo As Modulos)
            ' The new Modulos object is serialized under the element NuevoModulo.
            Me.Invoke("CrearModulo", New Object() {NuevoModulo})
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub CrearModuloAsync(ByVal NuevoModulo As Modulos)
            Me.CrearModuloAsync(NuevoModulo, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is created on the first use of CrearModuloAsync only.
        ''' </summary>
        Public Overloads Sub CrearModuloAsync(ByVal NuevoModulo As Modulos, ByVal userState As Object)
            If (Me.CrearModuloOperationCompleted Is Nothing) Then
                Me.CrearModuloOperationCompleted = AddressOf Me.OnCrearModuloOperationCompleted
            End If
            ' The same one-element array as the synchronous CrearModulo.
            Me.InvokeAsync("CrearModulo", New Object() {NuevoModulo}, Me.CrearModuloOperationCompleted, userState)
        End Sub
        
        Private Sub OnCrearModuloOperationCompleted(ByVal arg As Object)
            ' No handler, no event.
            If (Not (Me.CrearModuloCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A result-less completion, so an asynchronous caller gets no key for the new
                ' module.
                RaiseEvent CrearModuloCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' EditarModulo sends the whole edited Modulos object.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EditarModulo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub EditarModulo(ByVal ModuloEditado As Modulos)
            ' The edited object goes out under the element ModuloEditado.
            Me.Invoke("EditarModulo", New Object() {ModuloEditado})
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub EditarModuloAsync(ByVal ModuloEditado As Modulos)
            Me.EditarModuloAsync(ModuloEditado, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is created on the first use of EditarModuloAsync only.
        ''' </summary>
        Public Overloads Sub EditarModuloAsync(ByVal ModuloEditado As Modulos, ByVal userState As Object)
            If (Me.EditarModuloOperationCompleted Is Nothing) Then
                Me.EditarModuloOperationCompleted = AddressOf Me.OnEditarModuloOperationCompleted
            End If
            ' The same one-element array as the synchronous EditarModulo.
            Me.InvokeAsync("EditarModulo", New Object() {ModuloEditado}, Me.EditarModuloOperationCompleted, userState)
        End Sub
        
        Private Sub OnEditarModuloOperationCompleted(ByVal arg As Object)
            ' Unsubscribed completions are dropped.
            If (Not (Me.EditarModuloCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A result-less completion.
                RaiseEvent EditarModuloCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CrearReporte takes a Reportes object, the same type that EjecutarReporte receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CrearReporte", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CrearReporte(ByVal NuevoReporte As Reportes)
            ' The Reportes object goes out under the element NuevoReporte, and no value comes
            ' back.
            Me.Invoke("CrearReporte", New Object() {NuevoReporte})
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub CrearReporteAsync(ByVal NuevoReporte As Reportes)
            Me.CrearReporteAsync(NuevoReporte, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is created on the first use of CrearReporteAsync only.
        ''' </summary>
        Public Overloads Sub CrearReporteAsync(ByVal NuevoReporte As Reportes, ByVal userState As Object)
            If (Me.CrearReporteOperationCompleted Is Nothing) Then
                Me.CrearReporteOperationCompleted = AddressOf Me.OnCrearReporteOperationCompleted
            End If
            ' The same one-element array as the synchronous CrearReporte.
            Me.InvokeAsync("CrearReporte", New Object() {NuevoReporte}, Me.CrearReporteOperationCompleted, userState)
        End Sub
        
        Private Sub OnCrearReporteOperationCompleted(ByVal arg As Object)
            ' No handler, no event.
            If (Not (Me.CrearReporteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A result-less completion.
                RaiseEvent CrearReporteCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' EditarReporte sends the full Reportes object and returns nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EditarReporte", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub EditarReporte(ByVal ReporteEditado As Reportes)
            ' The Reportes object goes out under the element ReporteEditado.
            Me.Invoke("EditarReporte", New Object() {ReporteEditado})
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub EditarReporteAsync(ByVal ReporteEditado As Reportes)
            Me.EditarReporteAsync(ReporteEditado, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is created on the first use of EditarReporteAsync only.
        ''' </summary>
        Public Overloads Sub EditarReporteAsync(ByVal ReporteEditado As Reportes, ByVal userState As Object)
            If (Me.EditarReporteOperationCompleted Is Nothing) Then
                Me.EditarReporteOperationCompleted = AddressOf Me.OnEditarReporteOperationCompleted
            End If
            ' The same one-element array as the synchronous EditarReporte.
            Me.InvokeAsync("EditarReporte", New Object() {ReporteEditado}, Me.EditarReporteOperationCompleted, userState)
        End Sub
        
        Private Sub OnEditarReporteOperationCompleted(ByVal arg As Object)
            ' Unsubscribed completions are dropped.
            If (Not (Me.EditarReporteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A result-less completion.
                RaiseEvent EditarReporteCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Datos takes LlaveUsuario as an Integer and returns a single Dato, which may be Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Datos", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Datos(ByVal LlaveUsuario As Integer) As Dato
            ' LlaveUsuario is boxed and always sent, including 0.
            Dim results() As Object = Me.Invoke("Datos", New Object() {LlaveUsuario})
            ' CType passes a Nothing reply through, so callers must test for it before reading
            ' fields.
            Return CType(results(0),Dato)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub DatosAsync(ByVal LlaveUsuario As Integer)
            Me.DatosAsync(LlaveUsuario, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is created on the first use of DatosAsync only.
        ''' </summary>
        Public Overloads Sub DatosAsync(ByVal LlaveUsuario As Integer, ByVal userState As Object)
            If (Me.DatosOperationCompleted Is Nothing) Then
                Me.DatosOperationCompleted = AddressOf Me.OnDatosOperationCompleted
            End If
            ' The same one-element array as the synchronous Datos.
            Me.InvokeAsync("Datos", New Object() {LlaveUsuario}, Me.DatosOperationCompleted, userState)
        End Sub
        
        Private Sub OnDatosOperationCompleted(ByVal arg As Object)
            ' No handler, no event.
            If (Not (Me.DatosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Dato reply travels in Results at index 0.
                RaiseEvent DatosCompleted(Me, New DatosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ObtenerLogin sends User, pass and UsaDominio in that order. The Boolean is always
        ''' serialized, so False goes out explicitly.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerLogin", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerLogin(ByVal User As String, ByVal pass As String, ByVal UsaDominio As Boolean) As Usuario
            ' Slots hold User, pass and the boxed Boolean UsaDominio, in the order of the element
            ' names.
            Dim results() As Object = Me.Invoke("ObtenerLogin", New Object() {User, pass, UsaDominio})
            ' The Usuario may be Nothing, and callers must check for that before reading its
            ' fields.
            Return CType(results(0),Usuario)
        End Function
        
        ''' <summary>
        ''' Forwards the three values and adds Nothing as userState.
        ''' </summary>
        Public Overloads Sub ObtenerLoginAsync(ByVal User As String, ByVal pass As String, ByVal UsaDominio As Boolean)
            Me.ObtenerLoginAsync(User, pass, UsaDominio, Nothing)
        End Sub
        
        ''' <summary>
        ''' The credentials sit in the argument array until the request is written, and they are not
        ''' echoed in the event.
        ''' </summary>
        Public Overloads Sub ObtenerLoginAsync(ByVal User As String, ByVal pass As String, ByVal UsaDominio As Boolean, ByVal userState As Object)
            If (Me.ObtenerLoginOperationCompleted Is Nothing) Then
                Me.ObtenerLoginOperationCompleted = AddressOf Me.OnObtenerLoginOperationCompleted
            End If
            ' The same three-element array as the synchronous ObtenerLogin.
            Me.InvokeAsync("ObtenerLogin", New Object() {User, pass, UsaDominio}, Me.ObtenerLoginOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerLoginOperationCompleted(ByVal arg As Object)
            ' An unsubscribed login completion is dropped, together with the Usuario.
            If (Not (Me.ObtenerLoginCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Usuario reply travels in Results at index 0.
                RaiseEvent ObtenerLoginCompleted(Me, New ObtenerLoginCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ObtenerParametros takes Store first and idCnx second, the reverse of EjecutarReporte2.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerParametros", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerParametros(ByVal Store As String, ByVal idCnx As Integer) As Parametros()
            ' Store fills slot 0 and idCnx fills slot 1.
            Dim results() As Object = Me.Invoke("ObtenerParametros", New Object() {Store, idCnx})
            ' The Parametros array may be empty or Nothing.
            Return CType(results(0),Parametros())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ObtenerParametrosAsync(ByVal Store As String, ByVal idCnx As Integer)
            Me.ObtenerParametrosAsync(Store, idCnx, Nothing)
        End Sub
        
        ''' <summary>
        ''' Store stays before idCnx, as in the synchronous call.
        ''' </summary>
        Public Overloads Sub ObtenerParametrosAsync(ByVal Store As String, ByVal idCnx As Integer, ByVal userState As Object)
            If (Me.ObtenerParametrosOperationCompleted Is Nothing) Then
                Me.ObtenerParametrosOperationCompleted = AddressOf Me.OnObtenerParametrosOperationCompleted
            End If
            ' The same two-element array as ObtenerParametros.
            Me.InvokeAsync("ObtenerParametros", New Object() {Store, idCnx}, Me.ObtenerParametrosOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerParametrosOperationCompleted(ByVal arg As Object)
            ' No handler, no event.
            If (Not (Me.ObtenerParametrosCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Parametros array is read from Results at index 0.
                RaiseEvent ObtenerParametrosCompleted(Me, New ObtenerParametrosCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ObtenerConexiones returns the Conexiones array that CrearConexion and EditarConexion
        ''' maintain.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerConexiones", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerConexiones() As Conexiones()
            ' No arguments are sent.
            Dim results() As Object = Me.Invoke("ObtenerConexiones", New Object(-1) {})
            ' The Conexiones array may be empty or Nothing.
            Return CType(results(0),Conexiones())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ObtenerConexionesAsync()
            Me.ObtenerConexionesAsync(Nothing)
        End Sub
        
        ''' <summary>
        ''' This overload carries only userState.
        ''' </summary>
        Public Overloads Sub ObtenerConexionesAsync(ByVal userState As Object)
            If (Me.ObtenerConexionesOperationCompleted Is Nothing) Then
                Me.ObtenerConexionesOperationCompleted = AddressOf Me.OnObtenerConexionesOperationCompleted
            End If
            ' The same empty array as the synchronous call.
            Me.InvokeAsync("ObtenerConexiones", New Object(-1) {}, Me.ObtenerConexionesOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerConexionesOperationCompleted(ByVal arg As Object)
            ' Unsubscribed completions are dropped.
            If (Not (Me.ObtenerConexionesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Conexiones array travels in Results at index 0.
                RaiseEvent ObtenerConexionesCompleted(Me, New ObtenerConexionesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CrearConexion sends a Conexiones object under the element name NuevoCnx and returns
        ''' nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/CrearConexion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub CrearConexion(ByVal NuevoCnx As Conexiones)
            ' The whole Conexiones object is serialized, and the empty reply is ignored.
            Me.Invoke("CrearConexion", New Object() {NuevoCnx})
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub CrearConexionAsync(ByVal NuevoCnx As Conexiones)
            Me.CrearConexionAsync(NuevoCnx, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is created on the first use of CrearConexionAsync only.
        ''' </summary>
        Public Overloads Sub CrearConexionAsync(ByVal NuevoCnx As Conexiones, ByVal userState As Object)
            If (Me.CrearConexionOperationCompleted Is Nothing) Then
                Me.CrearConexionOperationCompleted = AddressOf Me.OnCrearConexionOperationCompleted
            End If
            ' The same one-element array as the synchronous CrearConexion.
            Me.InvokeAsync("CrearConexion", New Object() {NuevoCnx}, Me.CrearConexionOperationCompleted, userState)
        End Sub
        
        Private Sub OnCrearConexionOperationCompleted(ByVal arg As Object)
            ' No handler, no event.
            If (Not (Me.CrearConexionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A result-less completion.
                RaiseEvent CrearConexionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' EditarConexion sends the edited Conexiones under the element name CnxEditada.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/EditarConexion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub EditarConexion(ByVal CnxEditada As Conexiones)
            ' The whole edited Conexiones object is serialized.
            Me.Invoke("EditarConexion", New Object() {CnxEditada})
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub EditarConexionAsync(ByVal CnxEditada As Conexiones)
            Me.EditarConexionAsync(CnxEditada, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is created on the first use of EditarConexionAsync only.
        ''' </summary>
        Public Overloads Sub EditarConexionAsync(ByVal CnxEditada As Conexiones, ByVal userState As Object)
            If (Me.EditarConexionOperationCompleted Is Nothing) Then
                Me.EditarConexionOperationCompleted = AddressOf Me.OnEditarConexionOperationCompleted
            End If
            ' The same one-element array as the synchronous EditarConexion.
            Me.InvokeAsync("EditarConexion", New Object() {CnxEditada}, Me.EditarConexionOperationCompleted, userState)
        End Sub
        
        Private Sub OnEditarConexionOperationCompleted(ByVal arg As Object)
            ' Unsubscribed completions are dropped.
            If (Not (Me.EditarConexionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A result-less completion.
                RaiseEvent EditarConexionCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Actualizacion returns a single Actualizaciones object, not the Actualizacion array the
        ''' other update calls return. The two type names differ by one letter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/Actualizacion", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Actualizacion(ByVal RutaActualizacion As String) As Actualizaciones
            ' RutaActualizacion is the single string element. The method itself shares its name
            ' with the operation.
            Dim results() As Object = Me.Invoke("Actualizacion", New Object() {RutaActualizacion})
            ' A single Actualizaciones object, or Nothing, is returned.
            Return CType(results(0),Actualizaciones)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ActualizacionAsync(ByVal RutaActualizacion As String)
            Me.ActualizacionAsync(RutaActualizacion, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is created on the first use of ActualizacionAsync only.
        ''' </summary>
        Public Overloads Sub ActualizacionAsync(ByVal RutaActualizacion As String, ByVal userState As Object)
            If (Me.ActualizacionOperationCompleted Is Nothing) Then
                Me.ActualizacionOperationCompleted = AddressOf Me.OnActualizacionOperationCompleted
            End If
            ' The same one-element array as the synchronous Actualizacion.
            Me.InvokeAsync("Actualizacion", New Object() {RutaActualizacion}, Me.ActualizacionOperationCompleted, userState)
        End Sub
        
        Private Sub OnActualizacionOperationCompleted(ByVal arg As Object)
            ' No handler, no event.
            If (Not (Me.ActualizacionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Actualizaciones object travels in Results at index 0.
                RaiseEvent ActualizacionCompleted(Me, New ActualizacionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ObtenerPermisosEspeciales takes the user as a String, unlike the Integer user keys
        ''' elsewhere, with Modulo first.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerPermisosEspeciales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerPermisosEspeciales(ByVal Modulo As String, ByVal Usuario As String) As PermisosEspeciales
            ' Modulo fills slot 0 and Usuario fills slot 1, both as strings.
            Dim results() As Object = Me.Invoke("ObtenerPermisosEspeciales", New Object() {Modulo, Usuario})
            ' A single PermisosEspeciales object is returned, and it may be Nothing.
            Return CType(results(0),PermisosEspeciales)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ObtenerPermisosEspecialesAsync(ByVal Modulo As String, ByVal Usuario As String)
            Me.ObtenerPermisosEspecialesAsync(Modulo, Usuario, Nothing)
        End Sub
        
        ''' <summary>
        ''' Modulo stays before Usuario, as in the synchronous call.
        ''' </summary>
        Public Overloads Sub ObtenerPermisosEspecialesAsync(ByVal Modulo As String, ByVal Usuario As String, ByVal userState As Object)
            If (Me.ObtenerPermisosEspecialesOperationCompleted Is Nothing) Then
                Me.ObtenerPermisosEspecialesOperationCompleted = AddressOf Me.OnObtenerPermisosEspecialesOperationCompleted
            End If
            ' The same two-element array as ObtenerPermisosEspeciales.
            Me.InvokeAsync("ObtenerPermisosEspeciales", New Object() {Modulo, Usuario}, Me.ObtenerPermisosEspecialesOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerPermisosEspecialesOperationCompleted(ByVal arg As Object)
            ' Unsubscribed completions are dropped.
            If (Not (Me.ObtenerPermisosEspecialesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The PermisosEspeciales reply is read from Results at index 0.
                RaiseEvent ObtenerPermisosEspecialesCompleted(Me, New ObtenerPermisosEspecialesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ObtenerTiposPermisosEspeciales is keyed only by Modulo and returns an array that may be
        ''' empty or Nothing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ObtenerTiposPermisosEspeciales", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ObtenerTiposPermisosEspeciales(ByVal Modulo As String) As TipoPermisoEspecial()
            ' Modulo is the single element of the request.
            Dim results() As Object = Me.Invoke("ObtenerTiposPermisosEspeciales", New Object() {Modulo})
            ' The TipoPermisoEspecial array can be sent back unchanged through
            ' GuardarTiposPermisosEspeciales.
            Return CType(results(0),TipoPermisoEspecial())
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ObtenerTiposPermisosEspecialesAsync(ByVal Modulo As String)
            Me.ObtenerTiposPermisosEspecialesAsync(Modulo, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is created on the first use of ObtenerTiposPermisosEspecialesAsync only.
        ''' </summary>
        Public Overloads Sub ObtenerTiposPermisosEspecialesAsync(ByVal Modulo As String, ByVal userState As Object)
            If (Me.ObtenerTiposPermisosEspecialesOperationCompleted Is Nothing) Then
                Me.ObtenerTiposPermisosEspecialesOperationCompleted = AddressOf Me.OnObtenerTiposPermisosEspecialesOperationCompleted
            End If
            ' The same one-element array as the synchronous call.
            Me.InvokeAsync("ObtenerTiposPermisosEspeciales", New Object() {Modulo}, Me.ObtenerTiposPermisosEspecialesOperationCompleted, userState)
        End Sub
        
        Private Sub OnObtenerTiposPermisosEspecialesOperationCompleted(ByVal arg As Object)
            ' No handler, no event.
            If (Not (Me.ObtenerTiposPermisosEspecialesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The TipoPermisoEspecial array travels in Results at index 0.
                RaiseEvent ObtenerTiposPermisosEspecialesCompleted(Me, New ObtenerTiposPermisosEspecialesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ValidaModulo returns a Boolean. A missing reply reads as False, the same as a negative
        ''' answer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/ValidaModulo", RequestNamespace:="http://tempuri.org/", ResponseNamespace:="http://tempuri.org/", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ValidaModulo(ByVal Modulo As String) As Boolean
            ' Modulo is the single element of the request.
            Dim results() As Object = Me.Invoke("ValidaModulo", New Object() {Modulo})
            ' With Option Strict Off, CType turns the boxed reply at index 0 into a Boolean.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub ValidaModuloAsync(ByVal Modulo As String)
            Me.ValidaModuloAsync(Modulo, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is created on the first use of ValidaModuloAsync only.
        ''' </summary>
        Public Overloads Sub ValidaModuloAsync(ByVal Modulo As String, ByVal userState As Object)
            If (Me.ValidaModuloOperationCompleted Is Nothing) Then
                Me.ValidaModuloOperationCompleted = AddressOf Me.OnValidaModuloOperationCompleted
            End If
            ' The same one-element array as the synchronous ValidaModulo.
            Me.InvokeAsync("ValidaModulo", New Object() {Modulo}, Me.ValidaModuloOperationCompleted, userState)
        End Sub
        
        Private Sub OnValidaModuloOperationCompleted(ByVal arg As Object)
            ' Unsubscribed completions are dropped.
            If (Not (Me.ValidaModuloCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean reply travels in Results at index 0.
                RaiseEvent ValidaModuloCompleted(Me, New ValidaModuloCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' CancelAsync is shadowed only to expose the base method. It targets the pending call
        ''' started with the same userState, whose Completed event then reports Cancelled as True.
        ''' Calls started without state are matched by Nothing.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            ' The userState is passed to the base unchanged, so matching and cancellation follow
            ' the base class's rules alone.
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' This decides whether a URL points at this machine. It is used only for the automatic
        ''' default-credentials rule.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing, or the shared String.Empty instance, counts as not local and skips Uri
            ' parsing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' Returning early means Nothing never reaches the Uri constructor below.
                Return false
            End If
            ' System.Uri needs an absolute address. A relative or malformed string throws
            ' UriFormatException, which escapes from the constructor or the Url setter.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                ' Only this branch reports a local address and so lets the automatic credential
                ' rule apply.
                Return true
            End If
            ' Remote hosts, and localhost on ports below 1024, end here.
            Return false
        End Function
    End Class
    
End Namespace
