Imports Validaciones.wsLanbeto
Imports Xunit

' Validar through each Tipo branch. Expected values are read off clsValidacion.
Public Class ValidarTests

    ''' <summary>
    ''' Baseline field: Length 10 and ValorErrorTipo "ERR". The rules passed become Validaciones,
    ''' which is empty when none are given.
    ''' </summary>
    Private Shared Function Campo(Tipo As eTipoCampoReestriccion, ParamArray Validaciones As clsValidacionesReestriccion()) As clsCampoReestriccion
        Return New clsCampoReestriccion With {.Tipo = Tipo, .Length = 10, .ValorErrorTipo = "ERR", .Validaciones = Validaciones}
    End Function

    Private Shared Function Regla(Tipo As eValidacionesReestriccion, Valor As String) As clsValidacionesReestriccion
        Return New clsValidacionesReestriccion With {.TipoValidacion = Tipo, .Valor = Valor}
    End Function

    ''' <summary>
    ''' Checks all three results; Valor is compared with Equals, so its type counts, and 150 is not
    ''' "150".
    ''' </summary>
    Private Shared Sub Esperar(res As clsResultado, ConError As Boolean, MensajeError As String, Valor As Object)
        Assert.Equal(ConError, res.ConError)
        Assert.Equal(MensajeError, res.MensajeError)
        Assert.Equal(Valor, res.Valor)
    End Sub

    Private Const NoCorresponde As String = "El campo no corresponde al tipo de dato configurado y se sustituyo por ERR"

    <Fact>
    Public Sub Texto()
        Dim c = Campo(eTipoCampoReestriccion.Texto, Regla(eValidacionesReestriccion.Igual, "admin"))
        c.Length = 5
        ' Length is lowered to 5: "abcdef" has 6 characters, so it fails, but Valor is kept.
        Esperar(clsValidacion.Validar("abcdef", c), True, "El campo sobrepasa el numero de caracteres", "abcdef")
        Esperar(clsValidacion.Validar("admin", c), True, "El campo es igual a admin", "admin")
        Esperar(clsValidacion.Validar(New Object, c), True, NoCorresponde, "ERR")

        c.ValidaNulo = True
        c.ValorSiNulo = "N/A"
        ' With ValidaNulo set, empty text, Nothing and DBNull all count as null and become
        ' ValorSiNulo, with ConError still set.
        Esperar(clsValidacion.Validar("", c), True, "El campo es nulo y se sustituyo por N/A", "N/A")
        Esperar(clsValidacion.Validar(Nothing, c), True, "El campo es nulo y se sustituyo por N/A", "N/A")
        Esperar(clsValidacion.Validar(DBNull.Value, c), True, "El campo es nulo y se sustituyo por N/A", "N/A")

        c.ValidaCaracteres = True
        c.Caracteres = {New clsCaracteresReestriccion With {.CaracterInvalido = "/", .CaracterValido = "-", .ReemplazarCaracter = True},
                        New clsCaracteresReestriccion With {.CaracterInvalido = "#"}}
        ' "/" is replaced by "-" but still reported, so ConError stays True.
        Esperar(clsValidacion.Validar("a/b/c", c), True, "El campo contiene o contenia los siguientes caracteres invalidos/ ; El campo quedo de la siguiente forma a-b-c", "a-b-c")
        ' "#" has ReemplazarCaracter False, so it stays. The message lists "/" before "#", the
        ' order of Caracteres, although "#" comes first in the text.
        Esperar(clsValidacion.Validar("a#b/", c), True, "El campo contiene o contenia los siguientes caracteres invalidos/ # ; El campo quedo de la siguiente forma a#b-", "a#b-")

        c.ValidaExpresion = True
        c.Expresion = "^[0-9]+$"
        Esperar(clsValidacion.Validar("12a", c), True, "El campo no cumple con la expresion de validacion", "12a")
        ' Character checks are turned off first, or the "/" in "N/A" would be replaced.
        c.ValidaCaracteres = False
        Esperar(clsValidacion.Validar("N/A", c), False, "", "N/A")
        Esperar(clsValidacion.Validar("123", c), False, "", "123")
    End Sub

    <Fact>
    Public Sub Numerico()
        Dim c = Campo(eTipoCampoReestriccion.Numerico, Regla(eValidacionesReestriccion.Mayor, "100"))
        ' "150" is converted, so Valor is the number 150, and 150 > 100 trips Mayor.
        Esperar(clsValidacion.Validar("150", c), True, "El campo es Mayor a 100", 150)
        Esperar(clsValidacion.Validar("99", c), False, "", 99)
        Esperar(clsValidacion.Validar("cien", c), True, NoCorresponde, "ERR")
        c.ValidaNulo = True
        c.ValorSiNulo = "7"
        ' ValorSiNulo "7" is converted to the field's type, so Valor is 7, not "7".
        Esperar(clsValidacion.Validar(DBNull.Value, c), True, "El campo es nulo y se sustituyo por 7", 7)
        Esperar(clsValidacion.Validar(Nothing, c), True, "El campo es nulo y se sustituyo por 7", 7)
    End Sub

    <Fact>
    Public Sub Booleano()
        Dim c = Campo(eTipoCampoReestriccion.Booleano)
        ' No rules are passed, so only the conversion of "True" to True is checked.
        Esperar(clsValidacion.Validar("True", c), False, "", True)
        Esperar(clsValidacion.Validar("quizas", c), True, NoCorresponde, "ERR")
        c.ValidaNulo = True
        c.ValorSiNulo = "True"
        Esperar(clsValidacion.Validar(Nothing, c), True, "El campo es nulo y se sustituyo por True", True)
    End Sub

    <Fact>
    Public Sub Fecha()
        Dim c = Campo(eTipoCampoReestriccion.Fecha, Regla(eValidacionesReestriccion.Menor, "2000-01-01"))
        c.FormatoFecha = "yyyy/MM/dd"
        ' 2024-03-05 is not Menor 2000-01-01, so there is no error, and Valor is the date written
        ' as text with FormatoFecha.
        Esperar(clsValidacion.Validar(New Date(2024, 3, 5), c), False, "", "2024/03/05")
        Assert.True(clsValidacion.Validar(New Date(1999, 12, 31), c).ConError)
        Esperar(clsValidacion.Validar("no es fecha", c), True, NoCorresponde, "ERR")
        c.ValidaNulo = True
        c.ValorSiNulo = "2010-05-06"
        ' Valor stays a Date here, not text in FormatoFecha, and the expected message carries the
        ' date converted with &.
        Esperar(clsValidacion.Validar(DBNull.Value, c), True, "El campo es nulo y se sustituyo por " & New Date(2010, 5, 6), New Date(2010, 5, 6))
    End Sub

    <Fact>
    Public Sub FechaTexto()
        Dim c = Campo(eTipoCampoReestriccion.FechaTexto, Regla(eValidacionesReestriccion.Menor, "2000-01-01"))
        ' Text that can't be read as a date gives ERR even before FormatoFecha is set.
        Esperar(clsValidacion.Validar("no es fecha", c), True, NoCorresponde, "ERR")
        c.FormatoFecha = "yyyy/MM/dd"
        Esperar(clsValidacion.Validar("2024-03-05", c), False, "", "2024/03/05")
        c.ValidaNulo = True
        c.ValorSiNulo = "2010-05-06"
        Esperar(clsValidacion.Validar(Nothing, c), True, "El campo es nulo y se sustituyo por " & New Date(2010, 5, 6), New Date(2010, 5, 6))
    End Sub

    <Fact>
    Public Sub [Decimal]()
        Dim c = Campo(eTipoCampoReestriccion.Decimal, Regla(eValidacionesReestriccion.MayorOIgual, "100"))
        c.Decimals = 2
        c.Redondear = True
        ' With 2 Decimals and Redondear set, 2.355 rounds to 2.36.
        Esperar(clsValidacion.Validar(2.355D, c), False, "", 2.36D)
        c.Truncar = True
        ' Truncar is set while Redondear still is, and 2.349 gives 2.34, not 2.35, so truncation
        ' wins.
        Esperar(clsValidacion.Validar(2.349D, c), False, "", 2.34D)
        ' Truncation goes toward zero: -12.3456 gives -12.34, not -12.35.
        Esperar(clsValidacion.Validar(-12.3456D, c), False, "", -12.34D)
        Esperar(clsValidacion.Validar(100D, c), True, "El campo es Mayor o Igual a 100", 100D)
        ' Truncation under a culture that writes "," as the decimal separator.
        Dim cultura = Threading.Thread.CurrentThread.CurrentCulture
        ' es-ES writes "," as the decimal separator. The culture is put back in Finally so later
        ' tests run under the original one.
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("es-ES")
        Try
            c.Redondear = False
            Esperar(clsValidacion.Validar(2.349D, c), False, "", 2.34D)
        Finally
            Threading.Thread.CurrentThread.CurrentCulture = cultura
        End Try
        c.ValidaNulo = True
        c.ValorSiNulo = "2"
        Esperar(clsValidacion.Validar(DBNull.Value, c), True, "El campo es nulo y se sustituyo por 2", 2D)
    End Sub

    <Fact>
    Public Sub TipoSinRama()
        ' A Tipo with no branch returns the value unchanged and no error.
        Esperar(clsValidacion.Validar("x", Campo(CType(99, eTipoCampoReestriccion))), False, "", "x")
    End Sub
End Class
