' Holds one record as a flat set of values that a SOAP-encoded XML serializer reads and writes
' through the public properties, and that COM clients can create and read through the interface
' built from the ComClass attribute. Each property is a plain getter and setter over a private
' backing field, with no validation, conversion or cross-field rule, so whatever text arrives in a
' message is kept as it is. Every String member is marked nullable for the SOAP encoding; the two
' numeric members are not, so they always hold a number. Instances come from the parameterless
' constructor and are then filled property by property, in any order.
Imports System.Web
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.ComponentModel
Imports System.Xml.Serialization

''' <summary>
''' SoapType puts the encoded XML type in the given namespace, so the service and this class must
''' agree on that namespace string. Serializable lets runtime serializers copy the private fields
''' directly. DebuggerStepThrough makes the debugger step over the property bodies. The ComClass
''' attribute that follows exposes the class to COM under three fixed GUIDs.
''' </summary>
<System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.7.2612.0"),  _
 System.SerializableAttribute(),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Xml.Serialization.SoapTypeAttribute([Namespace]:="urn:ws.fatelw.valnotia.it")>  _
<ComClass("46D67679-9090-4C9B-A3E9-3EC2460686D7", "CBE7FF7B-FC16-4DF6-9654-DD7A502D7BEA", "EF07559A-616E-4248-B3BE-1A46DFDA11F7")> _
Public Class FatelCedente
    
    ''' <summary>
    ''' These constants repeat the three GUIDs given to ComClass above, in the same order: class,
    ''' interface, events. COM registration reads the attribute, so a GUID changed in one place must
    ''' be changed in the other. New GUIDs register a different COM identity, and COM callers bound
    ''' to the old ones stop finding the class.
    ''' </summary>
    Public Const ClassId As String = "46D67679-9090-4C9B-A3E9-3EC2460686D7"
    Public Const InterfaceId As String = "CBE7FF7B-FC16-4DF6-9654-DD7A502D7BEA"
    Public Const EventsId As String = "EF07559A-616E-4248-B3BE-1A46DFDA11F7"
    
    ''' <summary>
    ''' The backing fields are the only state. Runtime serialization copies them by field name, so
    ''' renaming a field changes that form, even though the SOAP element names come from the
    ''' properties.
    ''' </summary>
    Private attivoField As String
    
    Private capField As String
    
    ''' <summary>
    ''' Single keeps about seven significant digits. For example, 123456789 read from a message is
    ''' stored as 123456792. Cents are lost above 131072, where the gap between adjacent Single
    ''' values becomes 0.015625.
    ''' </summary>
    Private capitaleSocialeField As Single
    
    ''' <summary>
    ''' Integer holds at most 2147483647; a larger number in the message makes deserialization fail
    ''' instead of wrapping around.
    ''' </summary>
    Private codiceFirmaField As Integer
    
    Private codiceFiscaleField As String
    
    Private cognomeField As String
    
    Private comuneField As String
    
    ''' <summary>
    ''' Both date members are kept as text, and nothing here parses or checks their format.
    ''' Comparisons or date arithmetic need the caller to parse them first.
    ''' </summary>
    Private dataAttivazioneField As String
    
    Private dataScadenzaField As String
    
    Private denominazioneField As String
    
    Private identificativoConservazioneField As String
    
    Private indirizzoField As String
    
    Private localitaField As String
    
    Private nazioneField As String
    
    Private nomeField As String
    
    Private numeroCivicoField As String
    
    Private numeroReaField As String
    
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
    
    Private emailField As String
    
    Private fatturazionePassivaField As String
    
    ''' <summary>
    ''' The constructor is public and takes no arguments because both the XML serializer and COM
    ''' activation create the object this way before setting properties. Adding required arguments
    ''' would stop both from building instances.
    ''' </summary>
    Public Sub New()
        MyBase.New()
    End Sub
    
    ''' <summary>
    ''' IsNullable makes the serializer write an element marked xsi:nil when the value is Nothing,
    ''' instead of leaving the element out, and read such an element back as Nothing. An empty
    ''' string is a different value and is written as an empty element. The same marking is on every
    ''' String property that follows.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property attivo() As String
        Get
            Return Me.attivoField
        End Get
        Set
            Me.attivoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cap() As String
        Get
            Return Me.capField
        End Get
        Set
            Me.capField = value
        End Set
    End Property
    
    ''' <summary>
    ''' Neither this property nor codiceFirma has a nullable marking, because Single and Integer
    ''' cannot hold Nothing. The serializer writes the current number, and an element missing from a
    ''' message leaves 0, so 0 cannot be told apart from an absent value.
    ''' </summary>
    Public Property capitaleSociale() As Single
        Get
            Return Me.capitaleSocialeField
        End Get
        Set
            Me.capitaleSocialeField = value
        End Set
    End Property
    
    Public Property codiceFirma() As Integer
        Get
            Return Me.codiceFirmaField
        End Get
        Set
            Me.codiceFirmaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property codiceFiscale() As String
        Get
            Return Me.codiceFiscaleField
        End Get
        Set
            Me.codiceFiscaleField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property cognome() As String
        Get
            Return Me.cognomeField
        End Get
        Set
            Me.cognomeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property comune() As String
        Get
            Return Me.comuneField
        End Get
        Set
            Me.comuneField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property dataAttivazione() As String
        Get
            Return Me.dataAttivazioneField
        End Get
        Set
            Me.dataAttivazioneField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property dataScadenza() As String
        Get
            Return Me.dataScadenzaField
        End Get
        Set
            Me.dataScadenzaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property denominazione() As String
        Get
            Return Me.denominazioneField
        End Get
        Set
            Me.denominazioneField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property identificativoConservazione() As String
        Get
            Return Me.identificativoConservazioneField
        End Get
        Set
            Me.identificativoConservazioneField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property indirizzo() As String
        Get
            Return Me.indirizzoField
        End Get
        Set
            Me.indirizzoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property localita() As String
        Get
            Return Me.localitaField
        End Get
        Set
            Me.localitaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property nazione() As String
        Get
            Return Me.nazioneField
        End Get
        Set
            Me.nazioneField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property nome() As String
        Get
            Return Me.nomeField
        End Get
        Set
            Me.nomeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property numeroCivico() As String
        Get
            Return Me.numeroCivicoField
        End Get
        Set
            Me.numeroCivicoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property numeroRea() As String
        Get
            Return Me.numeroReaField
        End Get
        Set
            Me.numeroReaField = value
        End Set
    End Property
    
    ''' <summary>
    ''' numeroTelefono1 goes with prefissoTelefono1 and tipoTelefono1, and the members ending in 2
    ''' form a second set. Nothing here links or checks them, so each set stays consistent only if
    ''' whoever fills it sets all three.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property numeroTelefono1() As String
        Get
            Return Me.numeroTelefono1Field
        End Get
        Set
            Me.numeroTelefono1Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property numeroTelefono2() As String
        Get
            Return Me.numeroTelefono2Field
        End Get
        Set
            Me.numeroTelefono2Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property prefissoTelefono1() As String
        Get
            Return Me.prefissoTelefono1Field
        End Get
        Set
            Me.prefissoTelefono1Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property prefissoTelefono2() As String
        Get
            Return Me.prefissoTelefono2Field
        End Get
        Set
            Me.prefissoTelefono2Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property provincia() As String
        Get
            Return Me.provinciaField
        End Get
        Set
            Me.provinciaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property socioUnico() As String
        Get
            Return Me.socioUnicoField
        End Get
        Set
            Me.socioUnicoField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property statoLiquidazione() As String
        Get
            Return Me.statoLiquidazioneField
        End Get
        Set
            Me.statoLiquidazioneField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property tipoFirma() As String
        Get
            Return Me.tipoFirmaField
        End Get
        Set
            Me.tipoFirmaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property tipoTelefono1() As String
        Get
            Return Me.tipoTelefono1Field
        End Get
        Set
            Me.tipoTelefono1Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property tipoTelefono2() As String
        Get
            Return Me.tipoTelefono2Field
        End Get
        Set
            Me.tipoTelefono2Field = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property ufficioRea() As String
        Get
            Return Me.ufficioReaField
        End Get
        Set
            Me.ufficioReaField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property email() As String
        Get
            Return Me.emailField
        End Get
        Set
            Me.emailField = value
        End Set
    End Property
    
    ''' <summary>
    ''' The serialized element takes its name from this property, not from its backing field.
    ''' Renaming the property changes the element name that the other side must send or expect.
    ''' </summary>
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property fatturazzionePassiva() As String
        Get
            Return Me.fatturazionePassivaField
        End Get
        Set
            Me.fatturazionePassivaField = value
        End Set
    End Property
End Class
