Imports System.Threading
Imports Validaciones.wsLanbeto
Imports Xunit

' Starts the wsLanbeTo stand-in at the address the library resolves (App.config's, or the default
' where Mono's settings provider can't read it), with the sample restriction files.
Public Class StandIn
    Implements IDisposable

    ''' <summary>
    ''' Uses a fresh client's address so the listener and the library agree, and reads restriction
    ''' files from a datos folder beside the test assembly.
    ''' </summary>
    Private ReadOnly servidor As New ServicioLanbeTo.Servidor(New wsLanbeto.wsLanbeTo().Url, IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "datos"))

    Public Sub New()
        ' Listens on a background thread and returns, so the tests can call in at once.
        servidor.Iniciar()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closing the listener makes the pending GetContext throw, which ends the listening
        ' thread.
        servidor.Detener()
    End Sub
End Class

' The library against the stand-in, as a calling program uses it.
Public Class ServicioTests
    Implements IClassFixture(Of StandIn)

    <Fact>
    Public Sub ValidarVariableUsaLasReestriccionesDelModulo()
        ' Arguments are Valor, Modulo, Campo, in the same order the sample calling program uses.
        Dim res = clsValidacion.ValidarVariable("Ana Maria", "Clientes", "Nombre")
        Assert.False(res.ConError)
        Assert.Equal("Ana Maria", res.Valor)

        ' Edad's second validation is Mayor 120, as LlamadasSincronas checks, so 150 fails, and
        ' Valor still holds 150 after the failed rule.
        res = clsValidacion.ValidarVariable(150, "Clientes", "Edad")
        Assert.True(res.ConError)
        Assert.Equal("El campo es Mayor a 120", res.MensajeError)
        Assert.Equal(150, res.Valor)

        ' A Campo the module lacks is validated as a new clsCampoReestriccion: Texto of Length 0.
        res = clsValidacion.ValidarVariable("abc", "Clientes", "NoExiste")
        Assert.True(res.ConError)
        Assert.Equal("El campo sobrepasa el numero de caracteres", res.MensajeError)
    End Sub

    <Fact>
    Public Sub LlamadasSincronas()
        Dim ws As New wsLanbeto.wsLanbeTo
        Dim campos = ws.ObtenerCamposReestricciones("Clientes")
        Dim nombre = campos.Single(Function(c) c.Campo = "Nombre")
        Assert.Equal(eTipoCampoReestriccion.Texto, nombre.Tipo)
        Assert.Equal({"_", "*"}, nombre.Caracteres.Select(Function(c) c.CaracterInvalido))
        Assert.True(nombre.Caracteres(0).ReemplazarCaracter)
        Dim edad = campos.Single(Function(c) c.Campo = "Edad")
        Assert.Equal(eValidacionesReestriccion.Mayor, edad.Validaciones(1).TipoValidacion)
        Assert.Equal("120", edad.Validaciones(1).Valor)
        ' Servicio answers an empty array for a module with no file, and the client must read that
        ' back as empty, not Nothing.
        Assert.Empty(ws.ObtenerCamposReestricciones("SinArchivo"))

        ' Update states live in the fixture's single Servicio, keyed by (MD5, Maquina, Tipo), so
        ' they last across this class's tests.
        ws.MarcarProcesando("md5", "PC1", "exe")
        Assert.True(ws.ValidaProcesado("md5", "PC1", "exe"))
        ' QuitarProcesando removes the entry only while it is Procesando, so the check after it is
        ' False.
        ws.QuitarProcesando("md5", "PC1", "exe")
        Assert.False(ws.ValidaProcesado("md5", "PC1", "exe"))
    End Sub

    <Fact>
    Public Sub LlamadaAsincronaYCancelacion()
        ' With no context, the Completed handler runs on the thread that ends the call, not on one
        ' that WaitOne would block.
        SynchronizationContext.SetSynchronizationContext(Nothing)
        Dim ws As New wsLanbeto.wsLanbeTo
        Dim llegada As ObtenerCamposReestriccionesCompletedEventArgs = Nothing
        Dim listo As New ManualResetEvent(False)
        AddHandler ws.ObtenerCamposReestriccionesCompleted, Sub(s, e)
                                                                 llegada = e
                                                                 listo.Set()
                                                             End Sub
        ws.ObtenerCamposReestriccionesAsync("Clientes", "primera")
        Assert.True(listo.WaitOne(10000))
        Assert.Equal("primera", llegada.UserState)
        ' Five is the number of restriction fields in the sample Clientes file.
        Assert.Equal(5, llegada.Result.Length)

        listo.Reset()
        ws.ObtenerCamposReestriccionesAsync("Clientes", "segunda")
        ' Cancels by the same user state; Completed still arrives, with Cancelled set, so Result
        ' is not read here.
        ws.CancelAsync("segunda")
        Assert.True(listo.WaitOne(10000))
        Assert.True(llegada.Cancelled)
        Assert.Equal("segunda", llegada.UserState)
    End Sub

    <Fact>
    Public Sub CredencialesPorDefecto()
        Dim ws As New wsLanbeto.wsLanbeTo
        Assert.True(ws.UseDefaultCredentials)
        ws.Url = "http://localhost:9090/wsLanbeTo.asmx"
        ' A localhost address keeps default credentials on; an address on another host turns them
        ' off.
        Assert.True(ws.UseDefaultCredentials)
        ws.Url = "http://seguridad.example/wsLanbeTo.asmx"
        Assert.False(ws.UseDefaultCredentials)
    End Sub
End Class
