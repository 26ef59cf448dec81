' Defines the client-side types for a web service. One is a supplier record that XmlSerializer
' maps to and from XML. The others are AsyncCompletedEventArgs subclasses, one per asynchronous
' operation. Each event-args class can only be built inside this assembly, because its constructor
' is Friend. It is built from the call's raw object array, any error, a cancel flag and the
' caller's state token. A handler then reads Result, which first lets the base class throw if the
' call failed or was cancelled, and only then casts the first array element to fatelwV2Return. All
' these classes share this shape and differ only in name, so a change to one usually belongs in
' all of them.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSValnotia1
    
    ''' <summary>
    ''' Registration record for one supplier, exchanged with the service through XmlSerializer in
    ''' namespace urn:ws.fatelw.valnotia.it. Child elements are unqualified and named after the
    ''' properties, because no ElementName is given. Renaming a property therefore renames the
    ''' element on the wire. XmlSerializer needs the implicit public parameterless constructor and
    ''' the public read/write properties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ws.fatelw.valnotia.it")>  _
    Public Class fatelwV2Cedente
        
        ''' <summary>
        ''' attivo is kept as free text rather than Boolean, so whatever literal arrives is stored
        ''' unchanged. No conversion can fail here during deserialization, and every reader must
        ''' interpret the text itself.
        ''' </summary>
        Private attivoField As String
        
        ''' <summary>
        ''' Like every String field in this record, cap starts as Nothing. Because its property is
        ''' marked IsNullable, an unset value is still written as an element carrying xsi:nil="true"
        ''' rather than being left out.
        ''' </summary>
        Private capField As String
        
        ''' <summary>
        ''' Single keeps only about seven significant digits. For example, 12345678.9 assigned here
        ''' is stored and sent as 12345679, so an amount needing exact cents above that size loses
        ''' them in this type.
        ''' </summary>
        Private capitaleSocialeField As Single
        
        ''' <summary>
        ''' As a value type with no IsNullable setting, codiceFirma is always written. An unset
        ''' record sends 0, and an incoming record without the element also reads back as 0, so 0
        ''' cannot be told apart from absent.
        ''' </summary>
        Private codiceFirmaField As Integer
        
        ''' <summary>
        ''' codiceFiscale gets no length or checksum test anywhere in this class. Any string passes
        ''' straight to the wire.
        ''' </summary>
        Private codiceFiscaleField As String
        
        Private cognomeField As String
        
        Private comuneField As String
        
        ''' <summary>
        ''' Both date fields are plain strings, so no DateTime parsing or formatting happens in this
        ''' class. The text format is whatever the producer put there, and any code that compares or
        ''' sorts these values must parse them itself.
        ''' </summary>
        Private dataAttivazioneField As String
        
        Private dataScadenzaField As String
        
        Private denominazioneField As String
        
        ''' <summary>
        ''' No address format is checked on assignment, so a malformed email is serialized exactly
        ''' as given.
        ''' </summary>
        Private emailField As String
        
        Private fatturazionePassivaField As String
        
        Private identificativoConservazioneField As String
        
        Private indirizzoField As String
        
        Private localitaField As String
        
        Private nazioneField As String
        
        Private nomeField As String
        
        Private numeroCivicoField As String
        
        Private numeroReaField As String
        
        ''' <summary>
        ''' The telephone data comes in two parallel slots, each with a prefix, a number and a type.
        ''' Nothing ties a slot's three fields together, so keeping them consistent, for example
        ''' clearing all three at once, is up to the caller.
        ''' </summary>
        Private numeroTelefono1Field As String
        
        Private numeroTelefono2Field As String
        
        Private prefissoTelefono1Field As String
        
        Private prefissoTelefono2Field As String
        
        Private provinciaField As String
        
        Private socioUnicoField As String
        
        Private statoLiquidazioneField As String
        
        ''' <summary>
        ''' tipoFirma is text while codiceFirma is Integer. The two are independent properties, and
        ''' this class never checks that they agree.
        ''' </summary>
        Private tipoFirmaField As String
        
        Private tipoTelefono1Field As String
        
        Private tipoTelefono2Field As String
        
        ''' <summary>
        ''' ufficioRea and numeroRea are separate strings with no cross-check. Either may be Nothing
        ''' while the other is set.
        ''' </summary>
        Private ufficioReaField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property attivo() As String
            Get
                ' Every accessor in this class is a bare pass-through with no validation, trimming
                ' or defaulting. XmlSerializer calls the setter for each element it reads and the
                ' getter for each element it writes.
                Return Me.attivoField
            End Get
            Set
                ' Assigning Nothing here makes the next serialization emit a nil attivo element,
                ' not an empty one.
                Me.attivoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property cap() As String
            Get
                Return Me.capField
            End Get
            Set
                ' A trailing or leading space in cap is sent as is, because nothing trims it on
                ' the way in or out.
                Me.capField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property capitaleSociale() As Single
            Get
                ' On read, XmlSerializer parses this element with culture-invariant XML number
                ' rules, with a dot as the decimal separator. So "1500.5" always becomes 1500.5,
                ' whatever the thread culture is.
                Return Me.capitaleSocialeField
            End Get
            Set
                Me.capitaleSocialeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property codiceFirma() As Integer
            Get
                ' If an incoming element's text is not a valid xs:int, for example an empty
                ' element, deserialization of the whole record fails instead of leaving 0 here.
                Return Me.codiceFirmaField
            End Get
            Set
                Me.codiceFirmaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property codiceFiscale() As String
            Get
                ' An empty string and Nothing differ on the wire: "" becomes an empty element,
                ' while Nothing becomes an element marked xsi:nil.
                Return Me.codiceFiscaleField
            End Get
            Set
                Me.codiceFiscaleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property cognome() As String
            Get
                Return Me.cognomeField
            End Get
            Set
                Me.cognomeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property comune() As String
            Get
                Return Me.comuneField
            End Get
            Set
                Me.comuneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property dataAttivazione() As String
            Get
                ' The string is returned exactly as received, with no normalization of separators
                ' or time parts.
                Return Me.dataAttivazioneField
            End Get
            Set
                Me.dataAttivazioneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property dataScadenza() As String
            Get
                Return Me.dataScadenzaField
            End Get
            Set
                ' Nothing here relates dataScadenza to dataAttivazione, so a scadenza earlier than
                ' the attivazione is accepted and sent.
                Me.dataScadenzaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property denominazione() As String
            Get
                Return Me.denominazioneField
            End Get
            Set
                Me.denominazioneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property email() As String
            Get
                ' Returned unchanged, so callers that need a valid address must check it
                ' themselves before use.
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property fatturazionePassiva() As String
            Get
                Return Me.fatturazionePassivaField
            End Get
            Set
                ' Stored as free text like attivo, so the flag's spelling is passed through
                ' without interpretation.
                Me.fatturazionePassivaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property identificativoConservazione() As String
            Get
                Return Me.identificativoConservazioneField
            End Get
            Set
                Me.identificativoConservazioneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property indirizzo() As String
            Get
                Return Me.indirizzoField
            End Get
            Set
                Me.indirizzoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property localita() As String
            Get
                Return Me.localitaField
            End Get
            Set
                Me.localitaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property nazione() As String
            Get
                ' nazione is not restricted to any code list in this class, so any length or
                ' casing reaches the service.
                Return Me.nazioneField
            End Get
            Set
                Me.nazioneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property numeroCivico() As String
            Get
                Return Me.numeroCivicoField
            End Get
            Set
                ' numeroCivico is a String rather than a number, so values with letters or slashes
                ' survive a round trip intact.
                Me.numeroCivicoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property numeroRea() As String
            Get
                Return Me.numeroReaField
            End Get
            Set
                Me.numeroReaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property numeroTelefono1() As String
            Get
                ' The number is returned without its prefix. Callers that need the full number
                ' join prefissoTelefono1 and numeroTelefono1 themselves.
                Return Me.numeroTelefono1Field
            End Get
            Set
                Me.numeroTelefono1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property numeroTelefono2() As String
            Get
                Return Me.numeroTelefono2Field
            End Get
            Set
                Me.numeroTelefono2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property prefissoTelefono1() As String
            Get
                Return Me.prefissoTelefono1Field
            End Get
            Set
                Me.prefissoTelefono1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property prefissoTelefono2() As String
            Get
                Return Me.prefissoTelefono2Field
            End Get
            Set
                Me.prefissoTelefono2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property provincia() As String
            Get
                Return Me.provinciaField
            End Get
            Set
                ' provincia gets no length limit here, so a full name and a short code are both
                ' accepted.
                Me.provinciaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property socioUnico() As String
            Get
                Return Me.socioUnicoField
            End Get
            Set
                ' socioUnico and statoLiquidazione hold text flags, passed through without
                ' conversion.
                Me.socioUnicoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property statoLiquidazione() As String
            Get
                Return Me.statoLiquidazioneField
            End Get
            Set
                Me.statoLiquidazioneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property tipoFirma() As String
            Get
                Return Me.tipoFirmaField
            End Get
            Set
                Me.tipoFirmaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property tipoTelefono1() As String
            Get
                Return Me.tipoTelefono1Field
            End Get
            Set
                Me.tipoTelefono1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property tipoTelefono2() As String
            Get
                Return Me.tipoTelefono2Field
            End Get
            Set
                ' Slot 2 may be filled while slot 1 is Nothing. Nothing here enforces that slots
                ' are used in order.
                Me.tipoTelefono2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property ufficioRea() As String
            Get
                Return Me.ufficioReaField
            End Get
            Set
                ' An assignment made after a record has been serialized affects only later
                ' serializations, because XmlSerializer reads these properties when it writes.
                Me.ufficioReaField = value
            End Set
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sendDocumentsAsyncCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the finished call's raw output values as one object array. Result reads only
        ''' element 0, and any further elements stay in the array without being read.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Because the constructor is Friend, only this assembly can create these arguments.
        ''' Outside code can consume them in a handler but cannot fabricate them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class stores the error, cancel flag and user state and exposes them as
            ' Error, Cancelled and UserState. Those remain readable even when Result throws.
            MyBase.New(exception, cancelled, userState)
            ' Only the array reference is stored, so the array is shared with whoever built it.
            ' Replacing element 0 later would change what Result returns.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' This check must come before the cast. If Error is set, it throws
                ' TargetInvocationException wrapping that error. If Cancelled is true, it throws
                ' InvalidOperationException. Either way a failed call never yields a result.
                Me.RaiseExceptionIfNecessary
                ' Element 0 must be a fatelwV2Return or Nothing. Nothing comes back as Nothing,
                ' any other type throws InvalidCastException, and a Nothing or empty array throws
                ' before the cast is reached.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sendDocumentsDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The layout matches the sendDocumentsAsync arguments: one array slot carries the whole
        ''' return value, and it is read by position, not by name.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' A handler that only wants to log a failure should read Error instead, because
                ' this call rethrows the failure wrapped in another exception.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sendDocumentsLICompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array must hold the return value at index 0 for Result to work. An empty array fails
        ''' with IndexOutOfRangeException once the error checks pass.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' A handler that first sees Error as Nothing and Cancelled as False can read
                ' Result without a Try block. Otherwise this line throws.
                Me.RaiseExceptionIfNecessary
                ' For example, a completed call whose array is {r} returns r, while with Error set
                ' the cast is never reached.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class sendDocumentsFPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array comes in from the constructor and never changes inside this class.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' Result may be read many times. Each read repeats both the check and the cast,
                ' and no value is cached.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class setCompletedCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same single-slot layout. The value in slot 0 is typed Object so that one array shape
        ''' serves every operation.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' userState passes through untouched. A handler can use it to match this completion to
            ' the call that started it when several calls overlap.
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' When the call succeeded but returned no object, this yields Nothing, so handlers
                ' must test for Nothing before using the value.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getCedenteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This field is set once in the constructor, which gives each completion its own argument
        ''' object.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' Result is typed fatelwV2Return, not fatelwV2Cedente. A handler gets any supplier
                ' data only in whatever form that return type carries.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class insCedenteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same raw-array storage. Completions of different operations cannot be mixed up, because
        ''' each operation has its own event-args type.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' When the call was cancelled, this throws even if the array happens to hold a
                ' value, so a cancelled insert never reports a result.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class updCedenteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the raw result array of the completed operation, with element 0 as the only slot
        ''' read.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' A value of another type in slot 0 throws InvalidCastException here rather than
                ' returning Nothing.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class updCedenteProgInvioCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The parameter list is identical across all these classes, so the same completion code
        ''' can build any of them by changing only the type.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' The same check-then-cast sequence as the other operations, so error handling
                ' written for one operation applies here unchanged.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class insConsumiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The whole output of the consumption insert sits in this array, and only index 0 is
        ''' exposed.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' Reading Error first avoids the wrapped exception this line throws on failure.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getAziMasterCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' exception and cancelled go to the base class before the array is stored. The array takes
        ''' no part in deciding whether Result throws.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' Nothing in slot 0 is returned as Nothing without error, because CType of Nothing
                ' to a class type gives Nothing.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getUtenteCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array keeps one reference per output value, and this class reads the first one.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast is the only conversion performed. No copy is made, so the handler
                ' receives the same object the array holds.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getHubCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The layout is unchanged from the other operations: one array, one typed view through
        ''' Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' A cancelled call throws InvalidOperationException here, not
                ' TargetInvocationException, which lets a handler tell cancellation from failure
                ' by exception type.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDocumentsListFPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The document list result travels as a single object in slot 0, not as separate array
        ''' entries.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' Any list contained in the returned object must be read from fatelwV2Return
                ' itself, because this property exposes only that one object.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDocumentsListFPCDCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Same storage as getDocumentsListFP. The two argument types stay distinct so that their
        ''' completion events cannot be confused.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' The check runs on every read, so a handler that catches the exception and reads
                ' again gets the same exception again.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDocumentsListFPHMSCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The raw result array is stored by reference and is read only through Result.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' A Nothing array makes this line throw NullReferenceException once the error
                ' checks pass.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDocumentsListCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' Construction does no validation of its arguments. Problems in results surface only when
        ''' Result is read.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' The returned value is whatever object the array holds, passed back without
                ' conversion beyond the cast.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDocumentsListNSOCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the completed call's outputs, with only the first one exposed.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' With Error set, the inner exception of the thrown TargetInvocationException is
                ' that same Error object.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getDocumentsListPRECCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The base constructor runs first, so Error, Cancelled and UserState are set before the
        ''' array is attached.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' The type of slot 0 must match fatelwV2Return exactly or be derived from it.
                ' Anything else fails this cast.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class genNotifyFPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The array is stored as received, and its length is never checked.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' Cancellation and failure both stop Result here, so a notify result is only seen
                ' for a call that completed.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getEsitoImportCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The outcome of the import query is carried in the single slot read below.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' A handler receiving Nothing here got a successful call with no returned object,
                ' which is a different case from a thrown exception.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getConsumiCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' No defensive copy is made of results. The caller's array and this field point to the
        ''' same storage.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' The first element is returned and any other elements are ignored.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getConsumiByMonthCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The same four-argument constructor as the other operations. The month filter, if any,
        ''' lives with the call, not in these arguments.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' The check-then-cast order is the same as in getConsumi, so a handler shared
                ' between both types can treat failures alike.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class insFattureCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The invoice insert result is stored as the raw output array, and element 0 holds the
        ''' return value.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' This throws when the call failed or was cancelled, before any cast is attempted.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class insSubfornituraCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The field is private and only Result reads it, so subclasses or handlers cannot reach
        ''' the other array elements.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' The cast yields a fatelwV2Return reference or Nothing. No other value can leave
                ' this property without an exception.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class updSubfornituraCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The update variant's constructor has the same parameters as insSubfornitura's, so both
        ''' completions are built the same way.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' Element 0 is read only after the error and cancel checks pass.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class billing_pwdchangeCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the output values of the completed call, and Result exposes only index 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' A failed call surfaces here as TargetInvocationException, so catch that type and
                ' inspect InnerException for the service error.
                Me.RaiseExceptionIfNecessary
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class billing_pwdchange_partnerCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        Private results() As Object
        
        ''' <summary>
        ''' The userState given here is what the handler later sees as UserState, unchanged.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' If the array is empty, an IndexOutOfRangeException is thrown here after the
                ' checks pass.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class billing_flactivechange_masterCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' This stores the shared array reference, as in every other completion type.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                Me.RaiseExceptionIfNecessary
                ' The same typed view as the other operations: one fatelwV2Return or Nothing.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class billing_getfilesCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' The file-retrieval result is stored as the raw array, with the returned object in slot
        ''' 0.
        ''' </summary>
        Private results() As Object
        
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            MyBase.New(exception, cancelled, userState)
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' This throws before the cast when the call failed or was cancelled, so a partial
                ' result is never returned.
                Me.RaiseExceptionIfNecessary
                ' Only the first element is returned. Any data the call produced must be reached
                ' through that fatelwV2Return object.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
End Namespace
