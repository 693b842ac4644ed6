' Stand-in for the wsLanbeTo security web service, not the real service. It answers the SOAP
' requests that the Validaciones client sends, from what it keeps in memory and from the
' restriction files in its data folder, so that the library's code runs end to end here.
'
' Usage: mono wsLanbeTo.exe [url] [data folder]
Module Program

    Sub Main(ByVal args As String())
        Dim url As String = If(args.Length > 0, args(0), "http://localhost:8080/wsLanbeTo.asmx")
        Dim datos As String = If(args.Length > 1, args(1), "stubs/wsLanbeTo/datos")
        Dim servidor As New Servidor(url, datos)
        servidor.Iniciar()
        Console.WriteLine("wsLanbeTo stand-in listening on " & url & ", restriction files in " & datos)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

End Module
