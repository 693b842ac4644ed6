Imports System.IO
Imports System.Net
Imports System.Reflection
Imports System.Text
Imports System.Xml
Imports System.Xml.Serialization

' Stand-in for the wsLanbeTo security web service: the HTTP and SOAP 1.1 side. Each request's
' body holds one element named after the operation, with a child element per parameter; the
' parameters are read with the types of the client's method of the same name, the operation runs
' on Servicio, and the reply is <OpResponse><OpResult>…</OpResult></OpResponse>.
Public Class Servidor

    Private Const Ns As String = "http://tempuri.org/"
    Private Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"

    Private ReadOnly listener As New HttpListener
    Private ReadOnly servicio As Servicio

    Public Sub New(ByVal url As String, ByVal datos As String)
        ' Only the host and port are registered, so a request to any path there is answered, while
        ' an ASP.NET .asmx service answers only at its own address.
        listener.Prefixes.Add(New Uri(url).GetLeftPart(UriPartial.Authority) & "/")
        servicio = New Servicio(datos)
    End Sub

    Public Sub Iniciar()
        listener.Start()
        Dim hilo As New Threading.Thread(AddressOf Escuchar)
        hilo.IsBackground = True
        hilo.Start()
    End Sub

    Public Sub Detener()
        listener.Close()
    End Sub

    Private Sub Escuchar()
        While listener.IsListening
            Dim contexto As HttpListenerContext
            Try
                contexto = listener.GetContext()
            Catch ex As Exception
                Return
            End Try
            Try
                Responder(contexto)
            Catch ex As Exception
                ' The caller went away (a cancelled call) before the reply was written.
            End Try
        End While
    End Sub

    Private Sub Responder(ByVal contexto As HttpListenerContext)
        Dim respuesta As Byte()
        Try
            respuesta = Sobre(Operar(contexto.Request.InputStream))
        Catch ex As Exception
            If TypeOf ex Is TargetInvocationException Then ex = ex.InnerException
            contexto.Response.StatusCode = 500
            respuesta = Sobre(Sub(w)
                                  w.WriteStartElement("soap", "Fault", SoapNs)
                                  w.WriteElementString("faultcode", "soap:Server")
                                  w.WriteElementString("faultstring", ex.Message)
                                  w.WriteElementString("detail", "")
                                  w.WriteEndElement()
                              End Sub)
        End Try
        contexto.Response.ContentType = "text/xml; charset=utf-8"
        contexto.Response.ContentLength64 = respuesta.Length
        contexto.Response.OutputStream.Write(respuesta, 0, respuesta.Length)
        contexto.Response.Close()
    End Sub

    ' Reads the request and runs the operation; gives back what writes its reply element.
    Private Function Operar(ByVal peticion As Stream) As Action(Of XmlWriter)
        Dim doc As New XmlDocument
        doc.Load(peticion)
        Dim cuerpo As XmlNode = doc.DocumentElement.Item("Body", SoapNs)
        Dim operacion As XmlElement = cuerpo.SelectSingleNode("*")
        ' The operation is chosen by the first element in the body, and the SOAPAction header is
        ' ignored, although ASP.NET routes by that header by default. A GET such as ?wsdl has no
        ' body to load, so it gets a fault instead of a service description.
        Dim firma As MethodInfo = GetType(Validaciones.wsLanbeto.wsLanbeTo).GetMethod(operacion.LocalName)
        If firma Is Nothing OrElse firma.GetCustomAttributes(GetType(System.Web.Services.Protocols.SoapDocumentMethodAttribute), False).Length = 0 Then
            Throw New ArgumentException("Operacion desconocida: " & operacion.LocalName)
        End If
        Dim parametros As ParameterInfo() = firma.GetParameters()
        Dim valores(parametros.Length - 1) As Object
        For i As Integer = 0 To parametros.Length - 1
            Dim tipo As Type = parametros(i).ParameterType
            Dim nodo As XmlElement = operacion.Item(parametros(i).Name, Ns)
            If nodo IsNot Nothing Then
                valores(i) = Serializador(tipo, nodo.LocalName).Deserialize(New XmlNodeReader(nodo))
            ElseIf tipo.IsValueType Then
                valores(i) = Activator.CreateInstance(tipo)
            End If
        Next
        Dim resultado As Object = GetType(Servicio).GetMethod(firma.Name).Invoke(servicio, valores)
        Return Sub(w)
                   w.WriteStartElement(firma.Name & "Response", Ns)
                   If resultado IsNot Nothing Then Serializador(firma.ReturnType, firma.Name & "Result").Serialize(w, resultado)
                   w.WriteEndElement()
               End Sub
    End Function

    Private Shared Function Serializador(ByVal tipo As Type, ByVal elemento As String) As XmlSerializer
        Dim raiz As New XmlRootAttribute(elemento)
        raiz.Namespace = Ns
        Return New XmlSerializer(tipo, raiz)
    End Function

    Private Shared Function Sobre(ByVal contenido As Action(Of XmlWriter)) As Byte()
        Dim salida As New MemoryStream
        Dim opciones As New XmlWriterSettings
        opciones.Encoding = New UTF8Encoding(False)
        Using w As XmlWriter = XmlWriter.Create(salida, opciones)
            w.WriteStartElement("soap", "Envelope", SoapNs)
            w.WriteStartElement("soap", "Body", SoapNs)
            contenido(w)
            w.WriteEndElement()
            w.WriteEndElement()
        End Using
        Return salida.ToArray()
    End Function

End Class
