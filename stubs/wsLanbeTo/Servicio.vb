' Reads restriction fields from the module's XML file on every call, and keeps all other state in
' memory for as long as the object lives: typed lists created on first use by Lista, one per
' element type; update states keyed by (MD5, Maquina, Tipo); and the version log. Calls depend on
' one another through that state. ObtenerVersion gives a VersionApp only after
' GuardaBitacoraVersion has logged the same module. QuitarProcesando removes a state only while
' ValidaProcesado still sees "Procesando". The update queries return one newly constructed
' Actualizacion per tracked key, with the key's values left out. Most search and filter arguments
' are ignored, so each query returns the whole stored list. ValidaModulo and
' ObtenerCamposReestricciones both depend on whether the module's file exists, and a missing file
' gives an empty array rather than an error.
Imports System.IO
Imports System.Xml.Serialization
Imports Validaciones.wsLanbeto

' Stand-in for the wsLanbeTo security web service: its operations, with the client's signatures.
' Restriction fields come from one XML file per module in the data folder (the
' clsCampoReestriccion array as XmlSerializer writes it); everything else is kept in memory while
' the program runs. Domain sign-in, running reports on databases and update distribution are not
' rebuilt here and answer as a service that can't do them.
Public Class Servicio

    Private ReadOnly carpeta As String
    ' Update state by (MD5, Maquina, Tipo).
    Private ReadOnly estados As New Dictionary(Of Tuple(Of String, String, String), String)
    ' Maquina, DirIps, Modulo, Version of each GuardaBitacoraVersion.
    Private ReadOnly bitacora As New List(Of String())
    Private ReadOnly registros As New Dictionary(Of Type, Object)
    Private ReadOnly permisosReportes As New List(Of Permiso)
    Private permisosEspeciales As PermisosEspeciales

    Public Sub New(ByVal datos As String)
        Me.carpeta = datos
    End Sub

    Private Function Lista(Of T)() As List(Of T)
        If Not registros.ContainsKey(GetType(T)) Then registros(GetType(T)) = New List(Of T)
        Return registros(GetType(T))
    End Function

    Private Function Archivo(ByVal Modulo As String) As String
        Return Path.Combine(carpeta, Modulo & ".xml")
    End Function

    Public Function EstaActivo() As Boolean
        Return True
    End Function

    Public Function ObtenerVersion(ByVal Modulo As String) As VersionApp
        If bitacora.Exists(Function(b) b(2) = Modulo) Then Return New VersionApp
        Return Nothing
    End Function

    Public Function GuardaBitacoraVersion(ByVal Maquina As String, ByVal DirIps As String, ByVal Modulo As String, ByVal Version As String) As Boolean
        bitacora.Add({Maquina, DirIps, Modulo, Version})
        Return True
    End Function

    Public Function ObtenerActualizaciones() As Actualizacion()
        Return estados.Keys.Select(Function(k) New Actualizacion).ToArray()
    End Function

    Public Function ObtenerCamposReestricciones(ByVal Modulo As String) As clsCampoReestriccion()
        If Not File.Exists(Archivo(Modulo)) Then Return New clsCampoReestriccion() {}
        Using lector As New StreamReader(Archivo(Modulo))
            Return New XmlSerializer(GetType(clsCampoReestriccion())).Deserialize(lector)
        End Using
    End Function

    Private Sub Marcar(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String, ByVal Estado As String)
        estados(Tuple.Create(MD5, Maquina, Tipo)) = Estado
    End Sub

    Public Sub MarcarDescargado(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String)
        Marcar(MD5, Maquina, Tipo, "Descargado")
    End Sub

    Public Sub MarcarInstalado(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String)
        Marcar(MD5, Maquina, Tipo, "Instalado")
    End Sub

    Public Sub MarcarReinstalar(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String)
        Marcar(MD5, Maquina, Tipo, "Reinstalar")
    End Sub

    Public Sub MarcarProcesando(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String)
        Marcar(MD5, Maquina, Tipo, "Procesando")
    End Sub

    Public Sub MarcarError(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String, ByVal DescError As String)
        Marcar(MD5, Maquina, Tipo, "Error: " & DescError)
    End Sub

    Public Sub QuitarProcesando(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String)
        If ValidaProcesado(MD5, Maquina, Tipo) Then estados.Remove(Tuple.Create(MD5, Maquina, Tipo))
    End Sub

    Public Function ValidaProcesado(ByVal MD5 As String, ByVal Maquina As String, ByVal Tipo As String) As Boolean
        Dim estado As String = Nothing
        Return estados.TryGetValue(Tuple.Create(MD5, Maquina, Tipo), estado) AndAlso estado = "Procesando"
    End Function

    Private Function DeMaquina(ByVal Maquina As String) As Actualizacion()
        Return estados.Keys.Where(Function(k) k.Item2 = Maquina).Select(Function(k) New Actualizacion).ToArray()
    End Function

    Public Function ObtenerActualizacionesHist(ByVal Maquina As String) As Actualizacion()
        Return DeMaquina(Maquina)
    End Function

    Public Function ObtenerActualizacionesV2(ByVal Maquina As String) As Actualizacion()
        Return DeMaquina(Maquina)
    End Function

    Public Function ObtenerActualizacionesV3(ByVal Maquina As String) As Actualizacion()
        Return DeMaquina(Maquina)
    End Function

    Public Function ObtenerRutasActualizaciones() As RutasDescarga()
        Return New RutasDescarga() {}
    End Function

    Public Function AutentificarDominioLogin(ByVal rutaDominio As String, ByVal strDominio As String, ByVal strUsuario As String, ByVal strContrasena As String) As Boolean
        Return False
    End Function

    Public Function EjecutarReporte(ByVal rpt As Reportes, ByVal Valores() As Resultados) As String
        Return ""
    End Function

    Public Function EjecutarReporte2(ByVal Conexion As Integer, ByVal Store As String) As String
        Return ""
    End Function

    Public Function ObtenerReportes() As Reportes()
        Return Lista(Of Reportes).ToArray()
    End Function

    Public Function ObtenerReportes2(ByVal Objeto As Integer, ByVal Tipo As Integer) As Reportes()
        Return Lista(Of Reportes).ToArray()
    End Function

    Public Function ObtenerReportesXUsuario(ByVal Usuario As Integer) As Reportes()
        Return Lista(Of Reportes).ToArray()
    End Function

    Public Function ObtenerModulos(ByVal idUsuario As Integer) As Modulos()
        Return Lista(Of Modulos).ToArray()
    End Function

    Public Function ObtenerRoles() As Rol()
        Return Lista(Of Rol).ToArray()
    End Function

    Public Function ObtenerUsuarios() As Usuario()
        Return Lista(Of Usuario).ToArray()
    End Function

    Public Function BuscarUsuario(ByVal Tipo As Integer, ByVal Dato As String) As Usuario()
        Return Lista(Of Usuario).ToArray()
    End Function

    Public Function BuscarRoles(ByVal Tipo As Integer, ByVal Dato As String) As Rol()
        Return Lista(Of Rol).ToArray()
    End Function

    Public Function ObtenerPermisos(ByVal Tipo As Integer, ByVal Clave As Integer) As Permiso()
        Return Lista(Of Permiso).ToArray()
    End Function

    Public Function ObtenerUsuariosXRol(ByVal rol As Integer) As Usuario()
        Return Lista(Of Usuario).ToArray()
    End Function

    Public Function CrearRol(ByVal NuevoRol As Rol) As Integer
        Lista(Of Rol).Add(NuevoRol)
        Return Lista(Of Rol).Count
    End Function

    Public Function CrearUsuario(ByVal User As Usuario) As Integer
        Lista(Of Usuario).Add(User)
        Return Lista(Of Usuario).Count
    End Function

    Public Sub Modifica_Usuario(ByVal user As Usuario)
    End Sub

    ' A Rol carries no key, so any stored one stands for it; with none stored this faults.
    Public Sub EliminaRol(ByVal rol As Rol)
        Lista(Of Rol).RemoveAt(0)
    End Sub

    Public Sub ModificaRol(ByVal rol As Rol)
    End Sub

    Public Sub Actualiza_Permisos(ByVal Permisos() As Permiso)
        Lista(Of Permiso).AddRange(Permisos)
    End Sub

    Public Sub ActualizaPermisosReportes(ByVal Permisos() As Permiso)
        Lista(Of Permiso).AddRange(Permisos)
        permisosReportes.AddRange(Permisos)
    End Sub

    Public Sub BorrarPermisosReportes(ByVal IdObjeto As Integer, ByVal Tipo As Integer)
        Lista(Of Permiso).RemoveAll(Function(p) permisosReportes.Contains(p))
        permisosReportes.Clear()
    End Sub

    Public Function ObtenerTodosModulos() As Modulos()
        Return Lista(Of Modulos).ToArray()
    End Function

    Public Function ObtenerTodosModulosLike(ByVal Modulo As String) As Modulos()
        Return Lista(Of Modulos).ToArray()
    End Function

    Public Sub GuardarPermisosEspeciales(ByVal Permisos As PermisosEspeciales)
        permisosEspeciales = Permisos
    End Sub

    Public Sub GuardarTiposPermisosEspeciales(ByVal Tipos() As TipoPermisoEspecial)
        Lista(Of TipoPermisoEspecial).AddRange(Tipos)
    End Sub

    Public Sub CrearModulo(ByVal NuevoModulo As Modulos)
        Lista(Of Modulos).Add(NuevoModulo)
    End Sub

    Public Sub EditarModulo(ByVal ModuloEditado As Modulos)
    End Sub

    Public Sub CrearReporte(ByVal NuevoReporte As Reportes)
        Lista(Of Reportes).Add(NuevoReporte)
    End Sub

    Public Sub EditarReporte(ByVal ReporteEditado As Reportes)
    End Sub

    Public Function Datos(ByVal LlaveUsuario As Integer) As Dato
        Return Nothing
    End Function

    Public Function ObtenerLogin(ByVal User As String, ByVal pass As String, ByVal UsaDominio As Boolean) As Usuario
        Return Nothing
    End Function

    Public Function ObtenerParametros(ByVal Store As String, ByVal idCnx As Integer) As Parametros()
        Return New Parametros() {}
    End Function

    Public Function ObtenerConexiones() As Conexiones()
        Return Lista(Of Conexiones).ToArray()
    End Function

    Public Sub CrearConexion(ByVal NuevoCnx As Conexiones)
        Lista(Of Conexiones).Add(NuevoCnx)
    End Sub

    Public Sub EditarConexion(ByVal CnxEditada As Conexiones)
    End Sub

    Public Function Actualizacion(ByVal RutaActualizacion As String) As Actualizaciones
        Return Nothing
    End Function

    Public Function ObtenerPermisosEspeciales(ByVal Modulo As String, ByVal Usuario As String) As PermisosEspeciales
        Return permisosEspeciales
    End Function

    Public Function ObtenerTiposPermisosEspeciales(ByVal Modulo As String) As TipoPermisoEspecial()
        Return Lista(Of TipoPermisoEspecial).ToArray()
    End Function

    Public Function ValidaModulo(ByVal Modulo As String) As Boolean
        Return File.Exists(Archivo(Modulo))
    End Function

End Class
