' A calling program of the Validaciones library: validates Valor against the field Campo of
' Modulo, with the restrictions that the security web service (see App.config) holds.
Module Program

    Sub Main(ByVal args As String())
        If args.Length <> 3 Then
            Console.WriteLine("Uso: mono Ejemplo.exe Modulo Campo Valor")
            Return
        End If
        Dim res As Validaciones.clsResultado = Validaciones.clsValidacion.ValidarVariable(args(2), args(0), args(1))
        Console.WriteLine("ConError: " & res.ConError)
        Console.WriteLine("MensajeError: " & res.MensajeError)
        Console.WriteLine("Valor: " & res.Valor)
    End Sub

End Module
