Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace wsLanbeto
    
    ''' <summary>
    ''' XmlSerializer writes these values by member name in the tempuri.org namespace, so the names
    ''' must match what the service expects. Renaming a member breaks the exchange even if its
    ''' integer value stays the same.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum TiposDato
        
        ''' <summary>
        ''' Members take implicit integer values in declaration order, so Texto is 0, Fecha 1,
        ''' Numerico 2 and Boleano 3. Inserting or reordering members shifts every later value for
        ''' code that stores or compares the integers, even though the text on the wire stays the
        ''' same.
        ''' </summary>
        Texto
        
        ''' <summary>
        ''' Fecha is 1 here but 3 in eTipoCampoReestriccion, so converting between the two enums by
        ''' integer changes meaning without any error. For example, CType(TiposDato.Fecha, Integer)
        ''' is 1, and 1 cast to eTipoCampoReestriccion is Numerico. Convert by name instead.
        ''' </summary>
        Fecha
        
        ''' <summary>
        ''' Numerico is 2 here and 1 in eTipoCampoReestriccion. A by-name conversion works for
        ''' Texto, Fecha and Numerico. Boleano has no member with the same spelling there, so
        ''' [Enum].Parse on that name throws.
        ''' </summary>
        Numerico
        
        ''' <summary>
        ''' Keep this spelling. It is the text sent and read on the wire, and a mismatched name
        ''' makes deserialization throw.
        ''' </summary>
        Boleano
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsCampoReestriccion
        
        ''' <summary>
        ''' Backing store for Campo, and Nothing until assigned. XmlSerializer leaves out a Nothing
        ''' string when writing, so an unset Campo produces no element at all rather than an empty
        ''' one.
        ''' </summary>
        Private campoField As String
        
        ''' <summary>
        ''' Defaults to 0, which is Texto. An object whose Tipo was never assigned therefore still
        ''' reports and sends Texto, and a value type has no separate unset state that could be
        ''' tested.
        ''' </summary>
        Private tipoField As eTipoCampoReestriccion
        
        ''' <summary>
        ''' Defaults to 0. The setter accepts any Integer, negatives included, with no check, so
        ''' whoever reads Length must enforce any range it needs.
        ''' </summary>
        Private lengthField As Integer
        
        ''' <summary>
        ''' ValidaNulo and ValorSiNulo are independent fields. Nothing in this class requires
        ''' ValorSiNulo to be filled when ValidaNulo is True, so readers should expect a True flag
        ''' paired with a Nothing value.
        ''' </summary>
        Private validaNuloField As Boolean
        
        ''' <summary>
        ''' Stored as a String whatever Tipo holds. No conversion or format check happens here, so a
        ''' numeric or date fallback stays raw text until the reader parses it.
        ''' </summary>
        Private valorSiNuloField As String
        
        ''' <summary>
        ''' Plain text with no link to Tipo inside this class. Like the other strings, it is left
        ''' out of the XML when Nothing.
        ''' </summary>
        Private valorErrorTipoField As String
        
        ''' <summary>
        ''' Kept apart from the Caracteres array. Setting this flag to True does not create the
        ''' array, which stays Nothing until it is assigned.
        ''' </summary>
        Private validaCaracteresField As Boolean
        
        ''' <summary>
        ''' Has no initializer, so a new instance holds Nothing, not an empty array. A loop over
        ''' Caracteres must test for Nothing first or it throws NullReferenceException.
        ''' </summary>
        Private caracteresField As clsCaracteresReestriccion()
        
        ''' <summary>
        ''' Starts as Nothing, like caracteresField. Each element pairs a comparison kind from
        ''' eValidacionesReestriccion with a text operand.
        ''' </summary>
        Private validacionesField As clsValidacionesReestriccion()
        
        ''' <summary>
        ''' Independent of Expresion. A True flag with a Nothing Expresion can be represented and is
        ''' not rejected here.
        ''' </summary>
        Private validaExpresionField As Boolean
        
        ''' <summary>
        ''' Held as an unparsed string that this class never compiles or checks, so a malformed
        ''' pattern only fails where it is later applied.
        ''' </summary>
        Private expresionField As String
        
        ''' <summary>
        ''' Kept as raw text. Nothing here parses it or checks it against Tipo, so it is carried
        ''' even when Tipo is not one of the date kinds.
        ''' </summary>
        Private formatoFechaField As String
        
        ''' <summary>
        ''' Truncar and Redondear are separate Booleans and both can be True at once. This class
        ''' does not choose between them.
        ''' </summary>
        Private truncarField As Boolean
        
        ''' <summary>
        ''' False on a fresh object, which cannot be told apart from an explicit False.
        ''' </summary>
        Private redondearField As Boolean
        
        ''' <summary>
        ''' Defaults to 0 and, like Length, takes negative values without complaint.
        ''' </summary>
        Private decimalsField As Integer
        
        ''' <summary>
        ''' Every property in this class passes its value straight through with no validation.
        ''' XmlSerializer reads and writes public read/write properties and uses each property name
        ''' as the element name, so renaming Campo changes the XML and it stops matching what the
        ''' other side sends.
        ''' </summary>
        Public Property Campo() As String
            Get
                Return Me.campoField
            End Get
            Set
                Me.campoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Typed as eTipoCampoReestriccion, not TiposDato. The two enums share some member names
        ''' but not their integer values.
        ''' </summary>
        Public Property Tipo() As eTipoCampoReestriccion
            Get
                Return Me.tipoField
            End Get
            Set
                Me.tipoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Serialized as an element named Length. The getter returns the stored number unchanged,
        ''' or 0 when it was never set.
        ''' </summary>
        Public Property Length() As Integer
            Get
                Return Me.lengthField
            End Get
            Set
                Me.lengthField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Reads False on a new object. An explicit False and a never-set flag look the same to
        ''' callers.
        ''' </summary>
        Public Property ValidaNulo() As Boolean
            Get
                Return Me.validaNuloField
            End Get
            Set
                Me.validaNuloField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns Nothing when unset. No empty string is substituted, so callers must check for
        ''' Nothing before using the text.
        ''' </summary>
        Public Property ValorSiNulo() As String
            Get
                Return Me.valorSiNuloField
            End Get
            Set
                Me.valorSiNuloField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The text is returned exactly as stored. Whether it is applied is decided by whatever
        ''' reads this object, not here.
        ''' </summary>
        Public Property ValorErrorTipo() As String
            Get
                Return Me.valorErrorTipoField
            End Get
            Set
                Me.valorErrorTipoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Only a flag. Reading True says nothing about whether Caracteres actually holds any
        ''' elements.
        ''' </summary>
        Public Property ValidaCaracteres() As Boolean
            Get
                Return Me.validaCaracteresField
            End Get
            Set
                Me.validaCaracteresField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The setter keeps the caller's array reference and the getter returns that same
        ''' reference. Changing an element through either side therefore changes what this object
        ''' holds and later serializes.
        ''' </summary>
        Public Property Caracteres() As clsCaracteresReestriccion()
            Get
                Return Me.caracteresField
            End Get
            Set
                Me.caracteresField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Passes the array by reference, like Caracteres. Editing an array after assigning it here
        ''' also edits this object's list.
        ''' </summary>
        Public Property Validaciones() As clsValidacionesReestriccion()
            Get
                Return Me.validacionesField
            End Get
            Set
                Me.validacionesField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Plain Boolean accessor. It has no effect on Expresion.
        ''' </summary>
        Public Property ValidaExpresion() As Boolean
            Get
                Return Me.validaExpresionField
            End Get
            Set
                Me.validaExpresionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns the pattern text untouched, or Nothing if it was never set.
        ''' </summary>
        Public Property Expresion() As String
            Get
                Return Me.expresionField
            End Get
            Set
                Me.expresionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' The format string is handed back as given. No culture or pattern check is applied here.
        ''' </summary>
        Public Property FormatoFecha() As String
            Get
                Return Me.formatoFechaField
            End Get
            Set
                Me.formatoFechaField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Setting this does not clear Redondear, and setting Redondear does not clear this.
        ''' </summary>
        Public Property Truncar() As Boolean
            Get
                Return Me.truncarField
            End Get
            Set
                Me.truncarField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Read alongside Decimals by consumers. This class stores both without relating them.
        ''' </summary>
        Public Property Redondear() As Boolean
            Get
                Return Me.redondearField
            End Get
            Set
                Me.redondearField = value
            End Set
        End Property
        
        ''' <summary>
        ''' An Integer count kept exactly as given, 0 on a fresh object. A negative value set here
        ''' is also serialized as is.
        ''' </summary>
        Public Property Decimals() As Integer
            Get
                Return Me.decimalsField
            End Get
            Set
                Me.decimalsField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Values follow declaration order: Texto 0, Numerico 1, Booleano 2, Fecha 3, FechaTexto 4,
    ''' Decimal 5. A field of this type that was never set reads as Texto because Texto is member 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum eTipoCampoReestriccion
        
        ''' <summary>
        ''' Because Texto comes first, it is the default for any field of this enum, including Tipo
        ''' on a new clsCampoReestriccion.
        ''' </summary>
        Texto
        
        ''' <summary>
        ''' Numerico is 1 here and 2 in TiposDato, so the same name carries a different integer in
        ''' each enum.
        ''' </summary>
        Numerico
        
        ''' <summary>
        ''' Spelled Booleano here and Boleano in TiposDato. A name-based mapping between the two
        ''' enums needs an explicit case for this pair.
        ''' </summary>
        Booleano
        
        ''' <summary>
        ''' Fecha is 3 here and 1 in TiposDato.
        ''' </summary>
        Fecha
        
        ''' <summary>
        ''' A separate member from Fecha with value 4. A Select Case that lists only Fecha does not
        ''' catch FechaTexto, so each needs its own Case.
        ''' </summary>
        FechaTexto
        
        ''' <summary>
        ''' The brackets only escape the VB keyword. The member is named Decimal, which is also the
        ''' text written to XML, and its value is 5.
        ''' </summary>
        [Decimal]
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsCaracteresReestriccion
        
        ''' <summary>
        ''' A String, not a Char, so there is no length limit. Text of any length, or Nothing,
        ''' passes through unchanged.
        ''' </summary>
        Private caracterInvalidoField As String
        
        ''' <summary>
        ''' Same type and starting value as caracterInvalidoField. Nothing here checks that the two
        ''' differ or that both are set.
        ''' </summary>
        Private caracterValidoField As String
        
        ''' <summary>
        ''' False on a fresh object. The class stores this flag beside the two strings but performs
        ''' no replacement itself.
        ''' </summary>
        Private reemplazarCaracterField As Boolean
        
        ''' <summary>
        ''' A pass-through accessor serialized under the element name CaracterInvalido.
        ''' </summary>
        Public Property CaracterInvalido() As String
            Get
                Return Me.caracterInvalidoField
            End Get
            Set
                Me.caracterInvalidoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns Nothing when never set, and XmlSerializer then leaves the element out.
        ''' </summary>
        Public Property CaracterValido() As String
            Get
                Return Me.caracterValidoField
            End Get
            Set
                Me.caracterValidoField = value
            End Set
        End Property
        
        ''' <summary>
        ''' A plain Boolean accessor with no side effects on the two string properties.
        ''' </summary>
        Public Property ReemplazarCaracter() As Boolean
            Get
                Return Me.reemplazarCaracterField
            End Get
            Set
                Me.reemplazarCaracterField = value
            End Set
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class clsValidacionesReestriccion
        
        ''' <summary>
        ''' Defaults to 0, which is Diferente. An element built without setting TipoValidacion
        ''' therefore sends Diferente.
        ''' </summary>
        Private tipoValidacionField As eValidacionesReestriccion
        
        ''' <summary>
        ''' The operand is a String for every comparison kind, and Mayor or Menor are not evaluated
        ''' here. Text comparison and numeric comparison disagree: as text, "10" sorts before "9"
        ''' because '1' comes before '9', while as numbers 10 is larger.
        ''' </summary>
        Private valorField As String
        
        ''' <summary>
        ''' Accessor for the comparison kind. No check is made that Valor suits the chosen kind.
        ''' </summary>
        Public Property TipoValidacion() As eValidacionesReestriccion
            Get
                Return Me.tipoValidacionField
            End Get
            Set
                Me.tipoValidacionField = value
            End Set
        End Property
        
        ''' <summary>
        ''' Returns Nothing on a fresh object. Consumers comparing against it must decide what a
        ''' missing operand means.
        ''' </summary>
        Public Property Valor() As String
            Get
                Return Me.valorField
            End Get
            Set
                Me.valorField = value
            End Set
        End Property
    End Class
    
    ''' <summary>
    ''' Values run 0 to 7 in declaration order: Diferente 0, Igual 1, Mayor 2, Menor 3, MayorOIgual
    ''' 4, MenorOIgual 5, Contiene 6, NoContiene 7.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Public Enum eValidacionesReestriccion
        
        ''' <summary>
        ''' As member 0, Diferente is the value every unset field of this enum holds.
        ''' </summary>
        Diferente
        
        Igual
        
        ''' <summary>
        ''' A strict comparison. An inclusive bound needs MayorOIgual, which is a separate member.
        ''' </summary>
        Mayor
        
        ''' <summary>
        ''' Also strict. MenorOIgual is the inclusive form.
        ''' </summary>
        Menor
        
        MayorOIgual
        
        MenorOIgual
        
        ''' <summary>
        ''' Contiene and NoContiene take the same text operand in Valor as the ordering comparisons
        ''' do.
        ''' </summary>
        Contiene
        
        NoContiene
    End Enum
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class VersionApp
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Actualizacion
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Actualizaciones
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class RutasDescarga
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Reportes
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Resultados
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Modulos
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Rol
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Usuario
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Permiso
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class PermisosEspeciales
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class TipoPermisoEspecial
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Dato
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Parametros
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.0.30319.34230"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="http://tempuri.org/")>  _
    Partial Public Class Conexiones
    End Class
    
    ''' <summary>
    ''' Each handler receives the outcome of the matching asynchronous call. Check e.Error and
    ''' e.Cancelled before reading any result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ValidaModuloCompletedEventHandler(ByVal sender As Object, ByVal e As ValidaModuloCompletedEventArgs)
    
    ''' <summary>
    ''' Paired with ValidaProcesadoCompletedEventArgs, whose Result is a Boolean.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ValidaProcesadoCompletedEventHandler(ByVal sender As Object, ByVal e As ValidaProcesadoCompletedEventArgs)
    
    ''' <summary>
    ''' This operation returns no value, so its handler gets the base AsyncCompletedEventArgs with
    ''' only Error, Cancelled and UserState to inspect.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub QuitarProcesandoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' e.Result yields a Rol array. It is Nothing when the returned value was Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ObtenerRolesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerRolesCompletedEventArgs)
    
    ''' <summary>
    ''' Carries a Usuario array through ObtenerUsuariosXRolCompletedEventArgs.Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ObtenerUsuariosXRolCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerUsuariosXRolCompletedEventArgs)
    
    ''' <summary>
    ''' The result arrives as a Reportes array, the same element type used by ObtenerReportes and
    ''' ObtenerReportes2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ObtenerReportesXUsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerReportesXUsuarioCompletedEventArgs)
    
    ''' <summary>
    ''' The args expose a Modulos array, like ObtenerModulos and ObtenerTodosModulosLike.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ObtenerTodosModulosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerTodosModulosCompletedEventArgs)
    
    ''' <summary>
    ''' Result is a TipoPermisoEspecial array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ObtenerTiposPermisosEspecialesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerTiposPermisosEspecialesCompletedEventArgs)
    
    ''' <summary>
    ''' Result is a Usuario array. It can be Nothing, so guard before iterating.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ObtenerUsuariosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerUsuariosCompletedEventArgs)
    
    ''' <summary>
    ''' Returns Modulos arrays, like ObtenerTodosModulos, but uses its own args class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ObtenerTodosModulosLikeCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerTodosModulosLikeCompletedEventArgs)
    
    ''' <summary>
    ''' Result is a RutasDescarga array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ObtenerRutasActualizacionesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerRutasActualizacionesCompletedEventArgs)
    
    ''' <summary>
    ''' Unlike most handlers here, this result is a single VersionApp rather than an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ObtenerVersionCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerVersionCompletedEventArgs)
    
    ''' <summary>
    ''' Result is a Boolean, which reads False both for a False answer and for a Nothing return
    ''' value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub EstaActivoCompletedEventHandler(ByVal sender As Object, ByVal e As EstaActivoCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class EstaActivoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the values returned by the call as Objects. Result reads only index 0.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend, so only code in this assembly can create these args. The base class keeps the
        ''' exception, the cancelled flag and the user state.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the array reference itself, not a copy, so later changes to that array show
            ' up through Result.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each read repeats the base check and then converts element 0, so reading it twice gives
        ''' the same value or the same exception.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Throws InvalidOperationException if the call was cancelled, or
                ' TargetInvocationException with Error as the inner exception if it failed, before
                ' results is touched.
                Me.RaiseExceptionIfNecessary
                ' With Option Strict Off, the Object goes through VB conversion rules. Nothing
                ' becomes False, a boxed Boolean is unboxed, and a String such as "True" is
                ' parsed, while text such as "yes" throws InvalidCastException. A Nothing or empty
                ' results array throws before any conversion happens.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 of this array is expected to hold a VersionApp.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor. The caller passes the returned values together with the completion
        ''' status.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Keeps the caller's array as is, with no copy or validation of its length.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns a single object. Callers must handle Nothing when no version came back.
        ''' </summary>
        Public ReadOnly Property Result() As VersionApp
            Get
                ' Reading Result after a failed or cancelled call throws here rather than
                ' returning Nothing.
                Me.RaiseExceptionIfNecessary
                ' Casting Nothing to a class gives Nothing. An object of any other type throws
                ' InvalidCastException.
                Return CType(Me.results(0),VersionApp)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result is a Boolean, so a Nothing return value reads as False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GuardaBitacoraVersionCompletedEventHandler(ByVal sender As Object, ByVal e As GuardaBitacoraVersionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class GuardaBitacoraVersionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Index 0 carries the Boolean answer, and any further elements are ignored.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same construction pattern as the other args classes: the returned values plus the base
        ''' completion data.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The Boolean result of the call, available only when the call neither failed nor was
        ''' cancelled.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Errors and cancellation surface here as exceptions, so wrap Result in Try when
                ' the handler cannot test Error and Cancelled first.
                Me.RaiseExceptionIfNecessary
                ' A boxed Boolean unboxes directly, and Nothing gives False.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result is an array of Actualizacion, the element type shared with the Hist, V2 and V3
    ''' variants.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ObtenerActualizacionesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerActualizacionesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerActualizacionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 should be an Actualizacion array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Only this assembly can build these args, because the constructor is Friend.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the array itself, so callers that modify elements modify the same objects the
        ''' args hold.
        ''' </summary>
        Public ReadOnly Property Result() As Actualizacion()
            Get
                ' Throws before the cast if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' The element must already be typed as an Actualizacion array. An Object array
                ' holding Actualizacion items does not convert and throws InvalidCastException.
                Return CType(Me.results(0),Actualizacion())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Delivers the clsCampoReestriccion array defined at the top of this namespace.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ObtenerCamposReestriccionesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerCamposReestriccionesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerCamposReestriccionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 should be a clsCampoReestriccion array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Stores the returned values and passes the status to AsyncCompletedEventArgs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Each returned clsCampoReestriccion may have Caracteres and Validaciones still set to
        ''' Nothing, so check them before looping.
        ''' </summary>
        Public ReadOnly Property Result() As clsCampoReestriccion()
            Get
                ' Raises the stored error or the cancellation before the value is read.
                Me.RaiseExceptionIfNecessary
                ' Nothing returns Nothing, and an array of another type throws
                ' InvalidCastException.
                Return CType(Me.results(0),clsCampoReestriccion())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' No return value travels with this completion, only Error, Cancelled and UserState.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub MarcarDescargadoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Uses the base args class, so there is no Result to read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub MarcarInstaladoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Completion carries only the base status fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub MarcarReinstalarCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Same base-args shape as the other status-marking handlers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub MarcarProcesandoCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Only success or failure can be learned from e here.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub MarcarErrorCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ValidaProcesadoCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is the Boolean answer.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor that keeps the returned values and the completion status.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The array is kept by reference.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' True or False from the call. Nothing in element 0 reads as False.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' Raises before the cast, so a failed call never reports False by mistake here.
                Me.RaiseExceptionIfNecessary
                ' A String element like "False" is parsed by VB rules, and one that cannot be
                ' parsed throws InvalidCastException.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result is an Actualizacion array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ObtenerActualizacionesHistCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerActualizacionesHistCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerActualizacionesHistCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 should be an Actualizacion array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same shape as ObtenerActualizacionesCompletedEventArgs but a distinct type, so handlers
        ''' are not interchangeable.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Array kept by reference, no copy.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The same array instance is returned on every read.
        ''' </summary>
        Public ReadOnly Property Result() As Actualizacion()
            Get
                ' Throws here for a cancelled or failed call.
                Me.RaiseExceptionIfNecessary
                ' Nothing gives Nothing, and a mismatched type throws InvalidCastException.
                Return CType(Me.results(0),Actualizacion())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Also yields an Actualizacion array, with its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ObtenerActualizacionesV2CompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerActualizacionesV2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerActualizacionesV2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the returned array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built only from within this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stores the caller's array unchanged.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The shared reference means element edits are visible to anyone else holding the args.
        ''' </summary>
        Public ReadOnly Property Result() As Actualizacion()
            Get
                ' Cancellation or an error surfaces as an exception on this read.
                Me.RaiseExceptionIfNecessary
                ' The cast succeeds only for an actual Actualizacion array or Nothing.
                Return CType(Me.results(0),Actualizacion())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Actualizacion array result with a separate args class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ObtenerActualizacionesV3CompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerActualizacionesV3CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerActualizacionesV3CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Index 0 is the only slot read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor that forwards status to the base class.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No defensive copy is made.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns Nothing when the call returned Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As Actualizacion()
            Get
                ' Runs the base status check on every access.
                Me.RaiseExceptionIfNecessary
                ' Throws InvalidCastException for any element type other than an Actualizacion
                ' array.
                Return CType(Me.results(0),Actualizacion())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerRutasActualizacionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 should be a RutasDescarga array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor that keeps the returned values and the status.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' An array of RutasDescarga, which may be Nothing or empty. Test both before indexing item
        ''' 0.
        ''' </summary>
        Public ReadOnly Property Result() As RutasDescarga()
            Get
                ' Throws rather than returning when the call did not complete normally.
                Me.RaiseExceptionIfNecessary
                ' Only a real RutasDescarga array or Nothing casts cleanly.
                Return CType(Me.results(0),RutasDescarga())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result is a Boolean, and Nothing reads as False, so a missing answer and a False answer look
    ''' alike.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub AutentificarDominioLoginCompletedEventHandler(ByVal sender As Object, ByVal e As AutentificarDominioLoginCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class AutentificarDominioLoginCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the Boolean answer.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Constructed only inside this assembly.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' The results array is not copied.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Because False also covers a Nothing return, callers cannot use this value alone to tell
        ''' a refusal from an empty reply.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' A failed call throws here instead of yielding False.
                Me.RaiseExceptionIfNecessary
                ' Unboxes a Boolean, parses a Boolean string, and throws InvalidCastException on
                ' other text.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result is a String.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub EjecutarReporteCompletedEventHandler(ByVal sender As Object, ByVal e As EjecutarReporteCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class EjecutarReporteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is converted to String on read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor used for both success and failure.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored as given.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the text, or Nothing when element 0 is Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' An error or a cancellation is thrown before conversion.
                Me.RaiseExceptionIfNecessary
                ' VB conversion turns a non-string value into text, for example a boxed Integer 5
                ' becomes "5", rather than throwing.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' A String result with its own args type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub EjecutarReporte2CompletedEventHandler(ByVal sender As Object, ByVal e As EjecutarReporte2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class EjecutarReporte2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Only index 0 is used.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Same constructor pattern as EjecutarReporteCompletedEventArgs.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Array reference retained.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Nothing in element 0 gives Nothing, so test before calling string methods.
        ''' </summary>
        Public ReadOnly Property Result() As String
            Get
                ' The base check comes first, so a failed call never returns partial text here.
                Me.RaiseExceptionIfNecessary
                ' Non-string values are converted to their text form by VB rules.
                Return CType(Me.results(0),String)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result is a Reportes array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ObtenerReportesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerReportesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerReportesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 should be a Reportes array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns the stored array, possibly Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As Reportes()
            Get
                ' Throws for cancelled or failed calls.
                Me.RaiseExceptionIfNecessary
                ' The cast fails with InvalidCastException unless element 0 is a Reportes array or
                ' Nothing.
                Return CType(Me.results(0),Reportes())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Also a Reportes array, with a separate args class.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ObtenerReportes2CompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerReportes2CompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerReportes2CompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Built from the returned values and the completion status.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' No copy is made.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The same array instance is handed back on each read.
        ''' </summary>
        Public ReadOnly Property Result() As Reportes()
            Get
                ' Status check before the cast.
                Me.RaiseExceptionIfNecessary
                ' Nothing gives Nothing.
                Return CType(Me.results(0),Reportes())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerReportesXUsuarioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 should be a Reportes array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same element type as ObtenerReportes, read from index 0.
        ''' </summary>
        Public ReadOnly Property Result() As Reportes()
            Get
                ' Raises stored errors first.
                Me.RaiseExceptionIfNecessary
                ' Casts directly, with no conversion between array types.
                Return CType(Me.results(0),Reportes())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result is a Modulos array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ObtenerModulosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerModulosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerModulosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored unchanged.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' May be Nothing or empty, so guard before indexing.
        ''' </summary>
        Public ReadOnly Property Result() As Modulos()
            Get
                ' Throws for cancellation or error.
                Me.RaiseExceptionIfNecessary
                ' Only a Modulos array or Nothing casts cleanly.
                Return CType(Me.results(0),Modulos())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerRolesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 should be a Rol array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same type as BuscarRolesCompletedEventArgs.Result.
        ''' </summary>
        Public ReadOnly Property Result() As Rol()
            Get
                ' Status check first.
                Me.RaiseExceptionIfNecessary
                ' A mismatched type throws InvalidCastException.
                Return CType(Me.results(0),Rol())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerUsuariosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 should be a Usuario array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Not copied.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Array of Usuario, possibly Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As Usuario()
            Get
                ' Throws on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Direct reference cast with no element conversion.
                Return CType(Me.results(0),Usuario())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result is a Usuario array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub BuscarUsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As BuscarUsuarioCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class BuscarUsuarioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns Nothing when the call returned Nothing, so an empty search result may come back
        ''' as Nothing or as an empty array.
        ''' </summary>
        Public ReadOnly Property Result() As Usuario()
            Get
                ' Throws first if the call failed.
                Me.RaiseExceptionIfNecessary
                ' Casts only a real Usuario array.
                Return CType(Me.results(0),Usuario())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result is a Rol array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub BuscarRolesCompletedEventHandler(ByVal sender As Object, ByVal e As BuscarRolesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class BuscarRolesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored unchanged.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same element type as ObtenerRoles.
        ''' </summary>
        Public ReadOnly Property Result() As Rol()
            Get
                ' Status check before reading.
                Me.RaiseExceptionIfNecessary
                ' Nothing gives Nothing.
                Return CType(Me.results(0),Rol())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result is a Permiso array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ObtenerPermisosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerPermisosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerPermisosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 should be a Permiso array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Array of Permiso, possibly Nothing or empty.
        ''' </summary>
        Public ReadOnly Property Result() As Permiso()
            Get
                ' Throws on failure or cancellation.
                Me.RaiseExceptionIfNecessary
                ' A wrong element type throws InvalidCastException.
                Return CType(Me.results(0),Permiso())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerUsuariosXRolCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 should be a Usuario array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Not copied.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same result type as ObtenerUsuarios and BuscarUsuario.
        ''' </summary>
        Public ReadOnly Property Result() As Usuario()
            Get
                ' Raises before reading.
                Me.RaiseExceptionIfNecessary
                ' Casts directly.
                Return CType(Me.results(0),Usuario())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result is an Integer.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub CrearRolCompletedEventHandler(ByVal sender As Object, ByVal e As CrearRolCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CrearRolCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 is converted to Integer on read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored unchanged.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Nothing in element 0 becomes 0, so a 0 result cannot be told apart from a missing one.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                ' Throws before conversion if the call failed.
                Me.RaiseExceptionIfNecessary
                ' VB conversion rounds a boxed Double half to even, so 2.5 gives 2 and 3.5 gives
                ' 4, and a boxed Long above Integer.MaxValue throws OverflowException.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result is an Integer, and Nothing reads as 0.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub CrearUsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As CrearUsuarioCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class CrearUsuarioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the returned number.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A numeric String such as "12" is converted to 12, and non-numeric text throws
        ''' InvalidCastException.
        ''' </summary>
        Public ReadOnly Property Result() As Integer
            Get
                ' Status check first.
                Me.RaiseExceptionIfNecessary
                ' Same VB conversion rules as CrearRolCompletedEventArgs.Result.
                Return CType(Me.results(0),Integer)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Base args only, so success is known just from Error being Nothing and Cancelled being False.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub Modifica_UsuarioCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' No Result, only the base status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub EliminaRolCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Only the base completion fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ModificaRolCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Carries no return value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub Actualiza_PermisosCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Only the base status fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ActualizaPermisosReportesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' No return value on completion.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub BorrarPermisosReportesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerTodosModulosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 should be a Modulos array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Same element type as ObtenerModulos.
        ''' </summary>
        Public ReadOnly Property Result() As Modulos()
            Get
                ' Throws on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' Casts only a Modulos array or Nothing.
                Return CType(Me.results(0),Modulos())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerTodosModulosLikeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Not copied.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' May be Nothing or empty when nothing matched.
        ''' </summary>
        Public ReadOnly Property Result() As Modulos()
            Get
                ' Status check first.
                Me.RaiseExceptionIfNecessary
                ' Direct reference cast.
                Return CType(Me.results(0),Modulos())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Base args only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GuardarPermisosEspecialesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' No return value, only the base status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub GuardarTiposPermisosEspecialesCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Completion carries the base status only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub CrearModuloCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Only the base status fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub EditarModuloCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Base args only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub CrearReporteCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Completion carries no Result.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub EditarReporteCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Result is a single Dato.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub DatosCompletedEventHandler(ByVal sender As Object, ByVal e As DatosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class DatosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 should be a Dato.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' A single object, so check for Nothing before using its members.
        ''' </summary>
        Public ReadOnly Property Result() As Dato
            Get
                ' Throws if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' An object of any other class throws InvalidCastException.
                Return CType(Me.results(0),Dato)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result is a single Usuario, not an array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ObtenerLoginCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerLoginCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerLoginCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 should be a Usuario.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored unchanged.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Returns Nothing when no Usuario came back.
        ''' </summary>
        Public ReadOnly Property Result() As Usuario
            Get
                ' A failed call throws here instead of returning Nothing.
                Me.RaiseExceptionIfNecessary
                ' Casts one Usuario, and a Usuario array in element 0 would throw
                ' InvalidCastException.
                Return CType(Me.results(0),Usuario)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result is a Parametros array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ObtenerParametrosCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerParametrosCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerParametrosCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Possibly Nothing or empty.
        ''' </summary>
        Public ReadOnly Property Result() As Parametros()
            Get
                ' Status check first.
                Me.RaiseExceptionIfNecessary
                ' Only a Parametros array casts cleanly.
                Return CType(Me.results(0),Parametros())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result is a Conexiones array.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ObtenerConexionesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerConexionesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerConexionesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 should be a Conexiones array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Not copied.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' The same array instance is returned on each read.
        ''' </summary>
        Public ReadOnly Property Result() As Conexiones()
            Get
                ' Throws on error or cancellation.
                Me.RaiseExceptionIfNecessary
                ' A mismatched type throws InvalidCastException.
                Return CType(Me.results(0),Conexiones())
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Base args only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub CrearConexionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Completion carries no return value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub EditarConexionCompletedEventHandler(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
    
    ''' <summary>
    ''' Result is a single Actualizaciones object, unlike the Actualizacion arrays from the other
    ''' update calls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ActualizacionCompletedEventHandler(ByVal sender As Object, ByVal e As ActualizacionCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ActualizacionCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 should be an Actualizaciones.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' One object, possibly Nothing.
        ''' </summary>
        Public ReadOnly Property Result() As Actualizaciones
            Get
                ' Status check first.
                Me.RaiseExceptionIfNecessary
                ' Casts one Actualizaciones, so an Actualizacion array here would throw.
                Return CType(Me.results(0),Actualizaciones)
            End Get
        End Property
    End Class
    
    ''' <summary>
    ''' Result is a single PermisosEspeciales object.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440")>  _
    Public Delegate Sub ObtenerPermisosEspecialesCompletedEventHandler(ByVal sender As Object, ByVal e As ObtenerPermisosEspecialesCompletedEventArgs)
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerPermisosEspecialesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the object.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Stored unchanged.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Check for Nothing before using it.
        ''' </summary>
        Public ReadOnly Property Result() As PermisosEspeciales
            Get
                ' Throws if the call failed or was cancelled.
                Me.RaiseExceptionIfNecessary
                ' Any other class throws InvalidCastException.
                Return CType(Me.results(0),PermisosEspeciales)
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ObtenerTiposPermisosEspecialesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 should be a TipoPermisoEspecial array.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Kept by reference.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Possibly Nothing or empty.
        ''' </summary>
        Public ReadOnly Property Result() As TipoPermisoEspecial()
            Get
                ' Status check first.
                Me.RaiseExceptionIfNecessary
                ' Direct reference cast.
                Return CType(Me.results(0),TipoPermisoEspecial())
            End Get
        End Property
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.0.30319.33440"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class ValidaModuloCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Element 0 holds the Boolean answer.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend constructor.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            ' Not copied.
            Me.results = results
        End Sub
        
        ''' <summary>
        ''' Nothing reads as False, the same as an explicit False.
        ''' </summary>
        Public ReadOnly Property Result() As Boolean
            Get
                ' A failed call throws here rather than giving False.
                Me.RaiseExceptionIfNecessary
                ' Unboxes a Boolean or parses a Boolean string, and throws InvalidCastException
                ' otherwise.
                Return CType(Me.results(0),Boolean)
            End Get
        End Property
    End Class
End Namespace
