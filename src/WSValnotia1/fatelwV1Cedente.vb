' Holds one record as a plain property bag that a SOAP serializer maps to and from XML through its
' public read/write properties. Each property reads and writes only its own private backing field,
' with no validation, conversion or shared state, so properties can be set in any order and the
' object is usable straight after construction. The twenty-eight text properties are marked
' nullable, while the Single and Integer properties always carry a number.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSValnotia1
    
    ''' <summary>
    ''' This type is serialized with SOAP encoding under the urn:ws.fatelw.valnotia.it namespace.
    ''' No ElementName is given anywhere, so renaming a property renames its element on the wire.
    ''' Changes here are lost when the web reference is regenerated.
    ''' </summary>
    <System.SerializableAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:ws.fatelw.valnotia.it")>  _
    Public Class fatelwV1Cedente
        
        ''' <summary>
        ''' Backing fields hold exactly what was last assigned or deserialized; the serializer
        ''' reaches them only through the matching public properties, so logic added to a getter or
        ''' setter also runs during serialization.
        ''' </summary>
        Private attivoField As String
        
        ''' <summary>
        ''' Kept as text rather than a number, so any leading zeros survive a round trip; a value
        ''' such as "00100" stays five characters, whereas an Integer would hold 100.
        ''' </summary>
        Private capField As String
        
        ''' <summary>
        ''' Single keeps about seven significant digits, so large amounts are rounded on assignment:
        ''' 12345678.9 is stored as 12345679.
        ''' </summary>
        Private capitaleSocialeField As Single
        
        ''' <summary>
        ''' As a value type this field starts at 0 and has no nullable marking, so a 0 read back
        ''' cannot be told apart from a value that was never set or sent.
        ''' </summary>
        Private codiceFirmaField As Integer
        
        Private codiceFiscaleField As String
        
        Private cognomeField As String
        
        Private comuneField As String
        
        ''' <summary>
        ''' The two date fields are plain strings; nothing here parses or checks them, so any format
        ''' text passes through unchanged and callers must do their own conversion.
        ''' </summary>
        Private dataAttivazioneField As String
        
        Private dataScadenzaField As String
        
        Private denominazioneField As String
        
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
        ''' The two phone entries are each split over separate type, prefix and number fields;
        ''' nothing in this class combines them or checks that the parts of one entry are filled
        ''' together.
        ''' </summary>
        Private numeroTelefono1Field As String
        
        Private numeroTelefono2Field As String
        
        Private prefissoTelefono1Field As String
        
        Private prefissoTelefono2Field As String
        
        Private provinciaField As String
        
        Private socioUnicoField As String
        
        Private statoLiquidazioneField As String
        
        Private tipoFirmaField As String
        
        Private tipoTelefono1Field As String
        
        Private tipoTelefono2Field As String
        
        Private ufficioReaField As String
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property attivo() As String
            Get
                ' Returns the stored reference as is; an unset field yields Nothing rather than an
                ' empty string, so callers must check for Nothing before using string members.
                Return Me.attivoField
            End Get
            Set
                ' Accepts any value unchecked. Nothing and an empty string serialize differently
                ' under the nullable marking: Nothing is written as an element flagged xsi:nil,
                ' while "" is written as an empty element.
                Me.attivoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property cap() As String
            Get
                ' Yields Nothing when unset or when the incoming element was marked nil.
                Return Me.capField
            End Get
            Set
                Me.capField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property capitaleSociale() As Single
            Get
                ' Never Nothing; an unset instance reads 0.
                Return Me.capitaleSocialeField
            End Get
            Set
                ' Option Strict is Off, so assigning a Double or a numeric string here compiles
                ' and converts silently at run time; a Double is narrowed to Single with the
                ' precision loss noted on the field, and a non-numeric string throws an
                ' InvalidCastException at the assignment.
                Me.capitaleSocialeField = value
            End Set
        End Property
        
        '''<remarks/>
        Public Property codiceFirma() As Integer
            Get
                ' Yields 0 until assigned, as nothing in this class gives the field another
                ' starting value.
                Return Me.codiceFirmaField
            End Get
            Set
                ' Takes any Integer in the range -2147483648 to 2147483647; with Option Strict Off
                ' a Long outside that range compiles but throws an OverflowException at
                ' assignment.
                Me.codiceFirmaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property codiceFiscale() As String
            Get
                Return Me.codiceFiscaleField
            End Get
            Set
                Me.codiceFiscaleField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property cognome() As String
            Get
                Return Me.cognomeField
            End Get
            Set
                Me.cognomeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property comune() As String
            Get
                Return Me.comuneField
            End Get
            Set
                Me.comuneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property dataAttivazione() As String
            Get
                ' Returns the date text exactly as stored; the class does no trimming or format
                ' normalization.
                Return Me.dataAttivazioneField
            End Get
            Set
                Me.dataAttivazioneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property dataScadenza() As String
            Get
                ' Nothing here compares this value with the other date field, so the pair can be
                ' stored in any order or with either one missing.
                Return Me.dataScadenzaField
            End Get
            Set
                Me.dataScadenzaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property denominazione() As String
            Get
                Return Me.denominazioneField
            End Get
            Set
                Me.denominazioneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property email() As String
            Get
                Return Me.emailField
            End Get
            Set
                Me.emailField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property fatturazionePassiva() As String
            Get
                ' Like the other text fields, this one is neither trimmed nor validated; whatever
                ' text was stored is returned unchanged.
                Return Me.fatturazionePassivaField
            End Get
            Set
                Me.fatturazionePassivaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property identificativoConservazione() As String
            Get
                Return Me.identificativoConservazioneField
            End Get
            Set
                Me.identificativoConservazioneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property indirizzo() As String
            Get
                Return Me.indirizzoField
            End Get
            Set
                Me.indirizzoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property localita() As String
            Get
                Return Me.localitaField
            End Get
            Set
                Me.localitaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property nazione() As String
            Get
                Return Me.nazioneField
            End Get
            Set
                Me.nazioneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property nome() As String
            Get
                Return Me.nomeField
            End Get
            Set
                Me.nomeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property numeroCivico() As String
            Get
                Return Me.numeroCivicoField
            End Get
            Set
                Me.numeroCivicoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property numeroRea() As String
            Get
                Return Me.numeroReaField
            End Get
            Set
                Me.numeroReaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property numeroTelefono1() As String
            Get
                Return Me.numeroTelefono1Field
            End Get
            Set
                ' Holds only the stored text; the prefix and type for this entry live in their own
                ' fields and may be set or left Nothing independently.
                Me.numeroTelefono1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property numeroTelefono2() As String
            Get
                Return Me.numeroTelefono2Field
            End Get
            Set
                Me.numeroTelefono2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property prefissoTelefono1() As String
            Get
                Return Me.prefissoTelefono1Field
            End Get
            Set
                Me.prefissoTelefono1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property prefissoTelefono2() As String
            Get
                Return Me.prefissoTelefono2Field
            End Get
            Set
                ' Nothing or "" here does not clear the matching number field; each part is stored
                ' on its own.
                Me.prefissoTelefono2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property provincia() As String
            Get
                Return Me.provinciaField
            End Get
            Set
                Me.provinciaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property socioUnico() As String
            Get
                Return Me.socioUnicoField
            End Get
            Set
                Me.socioUnicoField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property statoLiquidazione() As String
            Get
                Return Me.statoLiquidazioneField
            End Get
            Set
                Me.statoLiquidazioneField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property tipoFirma() As String
            Get
                Return Me.tipoFirmaField
            End Get
            Set
                ' Plain text with no link to the numeric codiceFirma field; the two can hold
                ' values that do not correspond, as this class never checks them against each
                ' other.
                Me.tipoFirmaField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property tipoTelefono1() As String
            Get
                Return Me.tipoTelefono1Field
            End Get
            Set
                ' Any text is accepted, including values with no meaning to the receiving service;
                ' validation is left to the caller.
                Me.tipoTelefono1Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property tipoTelefono2() As String
            Get
                Return Me.tipoTelefono2Field
            End Get
            Set
                Me.tipoTelefono2Field = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property ufficioRea() As String
            Get
                ' Last property in declaration order; the serializer reads public members in
                ' declaration order, so moving or adding properties can change the element order
                ' it writes.
                Return Me.ufficioReaField
            End Get
            Set
                ' Stores the value unchanged, like every other setter here.
                Me.ufficioReaField = value
            End Set
        End Property
    End Class
End Namespace
