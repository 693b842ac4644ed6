' Validates one input value against a restriction rule and returns a clsResultado carrying an
' error flag, a message and the value to use. ValidarVariable fetches the rules for a module from
' the wsLanbeTo web service, picks the one whose Campo matches Estilo, and hands it to Validar.
' Validar branches on the rule's Tipo: it substitutes ValorSiNulo for null input, converts the
' value to the target type, applies type-specific cleanup and checks, and stops at the first
' failing check. Truncar is a helper for the decimal branch only. Any exception inside a type
' branch is turned into a result holding ValorErrorTipo rather than reaching the caller.
Imports Validaciones.wsLanbeto
Imports System.Text.RegularExpressions

Public Class clsValidacion
    ''' <summary>
    ''' Looks up a rule by module and field name, then delegates to Validar. Every call builds a new
    ''' web service client and fetches the full rule list for the module again, so nothing is cached
    ''' between calls.
    ''' </summary>
    Public Shared Function ValidarVariable(ByVal Valor As Object, ByVal Modulo As String, ByVal Estilo As String) As clsResultado
        ' Each call gets its own client instance, so no connection state is shared between calls.
        Dim ws As New wsLanbeto.wsLanbeTo

        'Obtenemos los campos a validar
        Dim Campos As clsCampoReestriccion() = ws.ObtenerCamposReestricciones(Modulo)
        ' If no rule's Campo equals Estilo, this freshly constructed rule with its default
        ' property values is what reaches Validar.
        Dim Campo As New clsCampoReestriccion
        ' The comparison is an exact string equality and the loop stops at the first match, so for
        ' duplicate field names only the earliest rule in the returned array is used.
        For Each UnCampo As clsCampoReestriccion In Campos
            If UnCampo.Campo = Estilo Then
                Campo = UnCampo
                Exit For
            End If
        Next
        'Funcion Valida
        Return Validar(Valor, Campo)

    End Function
    ''' <summary>
    ''' Every path returns a new clsResultado with all three properties set. ConError is True both
    ''' for rejected values and for substituted ones, so callers must read Valor even when ConError
    ''' is set. Within a branch, null handling runs first, then conversion and cleanup, then the
    ''' Validaciones list, and the first failure returns immediately.
    ''' </summary>
    Public Shared Function Validar(ByVal Valor As Object, ByVal Campo As clsCampoReestriccion) As clsResultado
        Dim res As New clsResultado
        ' Each Tipo has its own Try block, so a conversion failure in one branch always ends in
        ' that branch's Catch and returns ValorErrorTipo.
        Select Case Campo.Tipo
            Case wsLanbeto.eTipoCampoReestriccion.Texto
                Try
                    ' A Nothing or DBNull Valor gives a Nothing Vl. Unless ValidaNulo replaces it
                    ' below, the Length check then throws, and the Catch returns ValorErrorTipo.
                    Dim Vl As String = If(IsDBNull(Valor), Nothing, Valor)
                    ' Because Nothing compares equal to "" in Visual Basic, this test is true for
                    ' Nothing, DBNull and the empty string alike. All three are replaced by
                    ' ValorSiNulo, and no other check is run on the substitute.
                    If Campo.ValidaNulo AndAlso (IsDBNull(Valor) Or Vl = "") Then
                        Vl = Campo.ValorSiNulo
                        ' Substitution counts as an error so callers can tell a defaulted value
                        ' from one that was actually supplied.
                        res.ConError = True
                        res.MensajeError = "El campo es nulo y se sustituyo por " & Vl
                        res.Valor = Vl
                        Return res
                    End If
                    ' The limit is inclusive. With Length 10, a 10-character value passes and an
                    ' 11-character one fails. The value is returned as is, not cut down to fit.
                    If Vl.Length > Campo.Length Then
                        res.ConError = True
                        res.MensajeError = "El campo sobrepasa el numero de caracteres"
                        res.Valor = Vl
                        Return res
                    End If
                    ' Each rule either replaces its character or only reports it. Any character
                    ' that was found makes the result an error, even if every occurrence was
                    ' replaced, so a cleaned value is still flagged.
                    If Campo.ValidaCaracteres Then
                        Dim CaracteresAEliminar As New List(Of String)
                        ' Rules run in list order on the progressively modified Vl, so a later
                        ' rule sees the text left by earlier replacements. For example, "a/b/c"
                        ' with a rule mapping "/" to "-" becomes "a-b-c", and "/" is recorded
                        ' once.
                        For Each Caracter As clsCaracteresReestriccion In Campo.Caracteres
                            If Caracter.ReemplazarCaracter Then
                                ' Contains and Replace are ordinal and case-sensitive, and Replace
                                ' changes every occurrence, not just the first.
                                If Vl.Contains(Caracter.CaracterInvalido) Then
                                    CaracteresAEliminar.Add(Caracter.CaracterInvalido)
                                    Vl = Vl.Replace(Caracter.CaracterInvalido, Caracter.CaracterValido)
                                End If
                            Else
                                If Vl.Contains(Caracter.CaracterInvalido) Then CaracteresAEliminar.Add(Caracter.CaracterInvalido)
                            End If
                        Next
                        ' m collects each recorded character followed by a space, in the order the
                        ' rules matched.
                        Dim m As String = ""
                        ' Characters that are reported but not replaced remain in the returned Vl,
                        ' so Valor here can still contain them.
                        If CaracteresAEliminar.Count > 0 Then
                            res.ConError = True
                            For Each Caract As String In CaracteresAEliminar
                                m += Caract & " "
                            Next
                            res.MensajeError = "El campo contiene o contenia los siguientes caracteres invalidos" & m & "; El campo quedo de la siguiente forma " & Vl
                            res.Valor = Vl
                            Return res
                        End If
                    End If
                    ' Each entry names a condition that is rejected. For example, an Igual entry
                    ' fails values equal to its Valor, and a Diferente entry fails every value
                    ' except its Valor. The first entry whose condition holds decides the message.
                    ' An empty list lets every value through.
                    For Each Validacion As clsValidacionesReestriccion In Campo.Validaciones
                        Select Case Validacion.TipoValidacion
                            Case eValidacionesReestriccion.Diferente
                                If Vl <> Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es diferente a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                            Case eValidacionesReestriccion.Igual
                                If Vl = Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es igual a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                            Case eValidacionesReestriccion.Mayor
                                ' The ordering checks for text compare Vl with Validacion.Valor as
                                ' Visual Basic compares the two operands at runtime, so the result
                                ' depends on the type that Valor holds.
                                If Vl > Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es Mayor a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                            Case eValidacionesReestriccion.Menor
                                If Vl < Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es Menor a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                            Case eValidacionesReestriccion.MayorOIgual
                                If Vl >= Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es Mayor o Igual a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                            Case eValidacionesReestriccion.MenorOIgual
                                If Vl <= Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es Menor o Igual a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                            ' Contiene and NoContiene exist only in the text branch. In the
                            ' numeric, date and decimal branches these entries match no Case and
                            ' are silently skipped.
                            Case eValidacionesReestriccion.Contiene
                                If Vl.Contains(Validacion.Valor) Then
                                    res.ConError = True
                                    res.MensajeError = "El campo contiene el valor " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                            Case eValidacionesReestriccion.NoContiene
                                If Not Vl.Contains(Validacion.Valor) Then
                                    res.ConError = True
                                    res.MensajeError = "El campo no contiene el valor " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                        End Select
                    Next
                    ' The pattern is tested against the original Valor, not Vl. Since IsMatch
                    ' finds a match anywhere in the input, the pattern must be anchored to
                    ' constrain the whole value. A value equal to ValorSiNulo is exempt even when
                    ' it does not match.
                    If Campo.ValidaExpresion AndAlso Not Regex.IsMatch(Valor, Campo.Expresion) AndAlso Valor <> Campo.ValorSiNulo Then
                        res.ConError = True
                        res.MensajeError = "El campo no cumple con la expresion de validacion"
                        res.Valor = Vl
                        Return res
                    End If
                    ' Reached only when every enabled check passed. Vl then holds the text form of
                    ' the input.
                    res.ConError = False
                    res.MensajeError = ""
                    res.Valor = Vl
                    Return res
                Catch ex As Exception
                    Dim ValorError = Campo.ValorErrorTipo
                    res.ConError = True
                    res.MensajeError = "El campo no corresponde al tipo de dato configurado y se sustituyo por " & ValorError
                    res.Valor = ValorError
                    Return res
                End Try
            Case wsLanbeto.eTipoCampoReestriccion.Numerico
                Try
                    ' Implicit conversion to Integer after the null check. Nothing becomes 0
                    ' unless ValidaNulo replaced it. Numeric text is accepted,
                    ' and fractions round half to even, so 2.5 becomes 2. Non-numeric text or
                    ' values outside the Integer range throw and reach the Catch.
                    Dim Vl As Integer
                    ' Nothing or DBNull with ValidaNulo set is replaced. An empty string is not
                    ' treated as null here, so it goes on to the Integer conversion.
                    If Campo.ValidaNulo AndAlso (IsDBNull(Valor) Or Valor Is Nothing) Then
                        ' ValorSiNulo itself goes through the implicit Integer conversion, so a
                        ' non-numeric default throws and is answered from the Catch instead.
                        Vl = Campo.ValorSiNulo
                        res.ConError = True
                        res.MensajeError = "El campo es nulo y se sustituyo por " & Vl
                        res.Valor = Vl
                        Return res
                    End If
                    Vl = Valor
                    ' Each check compares the converted Integer, so a Mayor entry with Valor 10
                    ' rejects 11. An input of 10.6 is first converted to 11 and is then rejected
                    ' as well.
                    For Each Validacion As clsValidacionesReestriccion In Campo.Validaciones
                        Select Case Validacion.TipoValidacion
                            Case eValidacionesReestriccion.Diferente
                                If Vl <> Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es diferente a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                            Case eValidacionesReestriccion.Igual
                                If Vl = Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es igual a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                            Case eValidacionesReestriccion.Mayor
                                If Vl > Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es Mayor a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                            Case eValidacionesReestriccion.Menor
                                If Vl < Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es Menor a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                            Case eValidacionesReestriccion.MayorOIgual
                                If Vl >= Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es Mayor o Igual a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                            Case eValidacionesReestriccion.MenorOIgual
                                If Vl <= Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es Menor o Igual a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                        End Select
                    Next
                    ' The returned Valor is the Integer, not the original input, so a passing "12"
                    ' comes back as the number 12.
                    res.ConError = False
                    res.MensajeError = ""
                    res.Valor = Vl
                    Return res
                Catch ex As Exception
                    Dim ValorError = Campo.ValorErrorTipo
                    res.ConError = True
                    res.MensajeError = "El campo no corresponde al tipo de dato configurado y se sustituyo por " & ValorError
                    res.Valor = ValorError
                    Return res
                End Try
            ' The boolean branch runs no Validaciones entries at all. Only null substitution and
            ' the conversion itself can produce an error.
            Case wsLanbeto.eTipoCampoReestriccion.Booleano
                Try
                    ' Implicit conversion to Boolean after the null check. Nothing becomes False
                    ' unless ValidaNulo replaced it, any non-zero number
                    ' becomes True, and only "True" or "False" text is accepted. Other text throws
                    ' and reaches the Catch.
                    Dim Vl As Boolean
                    ' As in the numeric branch, only Nothing and DBNull count as null, not the
                    ' empty string.
                    If Campo.ValidaNulo AndAlso (IsDBNull(Valor) Or Valor Is Nothing) Then
                        Vl = Campo.ValorSiNulo
                        res.ConError = True
                        res.MensajeError = "El campo es nulo y se sustituyo por " & Vl
                        res.Valor = Vl
                        Return res
                    End If
                    ' An empty string fails this conversion and takes the Catch path.
                    Vl = Valor
                    res.ConError = False
                    res.MensajeError = ""
                    res.Valor = Vl
                    Return res
                Catch ex As Exception
                    Dim ValorError = Campo.ValorErrorTipo
                    res.ConError = True
                    res.MensajeError = "El campo no corresponde al tipo de dato configurado y se sustituyo por " & ValorError
                    res.Valor = ValorError
                    Return res
                End Try
            ' Fecha converts through an implicit cast, which also accepts values that are already
            ' Date. FechaTexto below always parses the string form.
            Case wsLanbeto.eTipoCampoReestriccion.Fecha
                Try
                    ' Implicit conversion to Date after the null check. Nothing becomes
                    ' Date.MinValue unless ValidaNulo replaced it, and text is
                    ' parsed with the current culture. Unparsable text throws and reaches the
                    ' Catch.
                    Dim Vl As Date
                    If Campo.ValidaNulo AndAlso (IsDBNull(Valor) Or Valor Is Nothing) Then
                        Vl = Campo.ValorSiNulo
                        res.ConError = True
                        res.MensajeError = "El campo es nulo y se sustituyo por " & Vl
                        res.Valor = Vl
                        Return res
                    End If
                    ' When ValidaNulo is off, Nothing becomes Date.MinValue here and is then run
                    ' through the validations like any other date.
                    Vl = Valor
                    ' The comparisons run on the Date itself, before any formatting, so
                    ' FormatoFecha never affects which values pass.
                    For Each Validacion As clsValidacionesReestriccion In Campo.Validaciones
                        Select Case Validacion.TipoValidacion
                            Case eValidacionesReestriccion.Diferente
                                If Vl <> Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es diferente a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                            Case eValidacionesReestriccion.Igual
                                If Vl = Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es igual a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                            Case eValidacionesReestriccion.Mayor
                                If Vl > Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es Mayor a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                            Case eValidacionesReestriccion.Menor
                                If Vl < Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es Menor a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                            Case eValidacionesReestriccion.MayorOIgual
                                If Vl >= Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es Mayor o Igual a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                            Case eValidacionesReestriccion.MenorOIgual
                                If Vl <= Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es Menor o Igual a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                        End Select
                    Next
                    res.ConError = False
                    res.MensajeError = ""
                    ' The type of the returned Valor depends on configuration. With a FormatoFecha
                    ' such as "dd/MM/yyyy" it is a formatted String, and otherwise it is a Date.
                    ' Substituted and error values are never formatted.
                    If Campo.FormatoFecha <> "" Then
                        res.Valor = Format(Vl, Campo.FormatoFecha)
                    Else
                        res.Valor = Vl
                    End If

                    Return res
                Catch ex As Exception
                    Dim ValorError = Campo.ValorErrorTipo
                    res.ConError = True
                    res.MensajeError = "El campo no corresponde al tipo de dato configurado y se sustituyo por " & ValorError
                    res.Valor = ValorError
                    Return res
                End Try
            Case wsLanbeto.eTipoCampoReestriccion.FechaTexto
                Try
                    ' The null substitute is converted to Date implicitly, so a default that
                    ' cannot be read as a date throws and is answered from the Catch.
                    Dim Vl As Date
                    ' Only Nothing and DBNull count as null. An empty string reaches Date.Parse
                    ' and ends in the Catch.
                    If Campo.ValidaNulo AndAlso (IsDBNull(Valor) Or Valor Is Nothing) Then
                        Vl = Campo.ValorSiNulo
                        res.ConError = True
                        res.MensajeError = "El campo es nulo y se sustituyo por " & Vl
                        res.Valor = Vl
                        Return res
                    End If
                    ' Unparsable or Nothing input throws and reaches the Catch, which returns
                    ' ValorErrorTipo.
                    Vl = Date.Parse(Valor)

                    ' The same comparisons as the Fecha branch, applied to the parsed date.
                    For Each Validacion As clsValidacionesReestriccion In Campo.Validaciones
                        Select Case Validacion.TipoValidacion
                            Case eValidacionesReestriccion.Diferente
                                If Vl <> Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es diferente a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                            Case eValidacionesReestriccion.Igual
                                If Vl = Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es igual a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                            Case eValidacionesReestriccion.Mayor
                                If Vl > Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es Mayor a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                            Case eValidacionesReestriccion.Menor
                                If Vl < Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es Menor a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                            Case eValidacionesReestriccion.MayorOIgual
                                If Vl >= Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es Mayor o Igual a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                            Case eValidacionesReestriccion.MenorOIgual
                                If Vl <= Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es Menor o Igual a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                        End Select
                    Next
                    res.ConError = False
                    res.MensajeError = ""
                    ' As in Fecha, the output is a String when FormatoFecha is set and a Date
                    ' otherwise.
                    If Campo.FormatoFecha <> "" Then
                        res.Valor = Format(Vl, Campo.FormatoFecha)
                    Else
                        res.Valor = Vl
                    End If
                    Return res
                Catch ex As Exception
                    Dim ValorError = Campo.ValorErrorTipo
                    res.ConError = True
                    res.MensajeError = "El campo no corresponde al tipo de dato configurado y se sustituyo por " & ValorError
                    res.Valor = ValorError
                    Return res
                End Try
            ' The only branch with numeric cleanup. The value is truncated and/or rounded before
            ' any validation, so checks see the adjusted number.
            Case wsLanbeto.eTipoCampoReestriccion.Decimal
                Try
                    ' Implicit conversion to Decimal after the null check. Text is parsed with the
                    ' current culture, and Nothing becomes 0 unless ValidaNulo replaced it.
                    Dim Vl As Decimal
                    If Campo.ValidaNulo AndAlso (IsDBNull(Valor) Or Valor Is Nothing) Then
                        Vl = Campo.ValorSiNulo
                        res.ConError = True
                        res.MensajeError = "El campo es nulo y se sustituyo por " & Vl
                        res.Valor = Vl
                        Return res
                    End If
                    ' An empty or non-numeric string throws here and returns ValorErrorTipo.
                    Vl = Valor

                    ' When both flags are set, truncation runs first and rounding then has nothing
                    ' left to change. With Decimals 2, the value 2.789 becomes 2.78 either way.
                    If Campo.Truncar Then
                        Vl = Truncar(Vl, Campo.Decimals)
                    End If

                    ' Math.Round on Decimal rounds midpoints to even. With Decimals 2, 2.785 gives
                    ' 2.78 and 2.775 also gives 2.78. A Decimals value below 0 or above 28 throws
                    ' and reaches the Catch.
                    If Campo.Redondear Then
                        Vl = Math.Round(Vl, Campo.Decimals)
                    End If
                    ' Entries compare the adjusted value. With Decimals 2 and a Mayor entry of
                    ' 2.78, the input 2.789 is truncated to 2.78 and passes.
                    For Each Validacion As clsValidacionesReestriccion In Campo.Validaciones
                        Select Case Validacion.TipoValidacion
                            Case eValidacionesReestriccion.Diferente
                                If Vl <> Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es diferente a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                            Case eValidacionesReestriccion.Igual
                                If Vl = Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es igual a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                            Case eValidacionesReestriccion.Mayor
                                If Vl > Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es Mayor a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                            Case eValidacionesReestriccion.Menor
                                If Vl < Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es Menor a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                            Case eValidacionesReestriccion.MayorOIgual
                                If Vl >= Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es Mayor o Igual a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                            Case eValidacionesReestriccion.MenorOIgual
                                If Vl <= Validacion.Valor Then
                                    res.ConError = True
                                    res.MensajeError = "El campo es Menor o Igual a " & Validacion.Valor
                                    res.Valor = Vl
                                    Return res
                                End If
                        End Select
                    Next
                    res.ConError = False
                    res.MensajeError = ""
                    res.Valor = Vl
                    Return res
                Catch ex As Exception
                    Dim ValorError = Campo.ValorErrorTipo
                    res.ConError = True
                    res.MensajeError = "El campo no corresponde al tipo de dato configurado y se sustituyo por " & ValorError
                    res.Valor = ValorError
                    Return res
                End Try
            ' Any other Tipo skips null handling and every check, and returns the input unchanged
            ' with no error.
            Case Else
                res.ConError = False
                res.MensajeError = ""
                res.Valor = Valor
                Return res
        End Select
    End Function
    ''' <summary>
    ''' Truncates toward zero by cutting the string form of Valor at the first "." and keeping at
    ''' most Decimales digits. For example, 12.3456 with 2 gives "12" &amp; "." &amp; "34", which is
    ''' 12.34, and -1.239 gives -1.23. Valor is written and read back in the invariant culture, so
    ''' the separator is "." whatever the current culture.
    ''' </summary>
    Private Shared Function Truncar(Valor As Decimal, Decimales As Integer) As Decimal
        ' The invariant Decimal string has no group separators or exponent, so Split yields at
        ' most two parts: the integer part and the digits after the point, including any trailing
        ' zeros the value carries.
        Dim Partes() As String = Valor.ToString(Globalization.CultureInfo.InvariantCulture).Split(".")
        Dim Truncado As String
        ' A whole number such as 7 has no point and goes straight to the else branch unchanged.
        If Partes.Length > 1 Then
            ' When the fraction has no more digits than requested it is kept whole, so 1.5 with 2
            ' decimals stays "1.5".
            If Partes(1).Length >= Decimales Then
                Truncado = Partes(0) & "." & Partes(1).Substring(0, Decimales)
            Else
                Truncado = Partes(0) & "." & Partes(1)
            End If
        Else
            ' The integer part keeps its minus sign, which is why negative values are truncated
            ' toward zero.
            Truncado = Partes(0)
        End If
        ' Reading back in the invariant culture matches the writing step, so the "." is never
        ' taken for a group separator.
        Return Decimal.Parse(Truncado, Globalization.CultureInfo.InvariantCulture)
    End Function
End Class
''' <summary>
''' Carries the result of Validar. Valor's runtime type follows the branch: String, Integer,
''' Boolean, Decimal, Date or formatted String, or whatever ValorSiNulo or ValorErrorTipo hold when
''' substituted.
''' </summary>
Public Class clsResultado
    ''' <summary>
    ''' True for rejected values and also for null or error substitutions, so it does not by itself
    ''' mean Valor is unusable.
    ''' </summary>
    Public Property ConError As Boolean
    Public Property MensajeError As String
    ''' <summary>
    ''' Holds the cleaned, converted, substituted or original value that the caller should store,
    ''' even when ConError is True.
    ''' </summary>
    Public Property Valor As Object
End Class
