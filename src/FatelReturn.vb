' Holds four values, a number and three strings, each as a plain getter and setter over a private
' field with no logic. An instance is built by the parameterless constructor and filled by the
' SOAP serializer or by code. It is exposed to COM through the ComClass attribute, whose three
' GUIDs are repeated by the constants.
Imports System.Web
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

<ComClass("25F19091-DE5F-4FD1-9AF3-785DA7DCC8A0", "153DF029-0A17-440D-B501-889220C56A4B", "47F83377-3B4B-48AE-AE73-C63FB21E61BE")> _
Public Class FatelReturn
    
    Public Const ClassId As String = "25F19091-DE5F-4FD1-9AF3-785DA7DCC8A0"
    Public Const InterfaceId As String = "153DF029-0A17-440D-B501-889220C56A4B"
    Public Const EventsId As String = "47F83377-3B4B-48AE-AE73-C63FB21E61BE"
    
    Private codeField As Integer
    
    Private messageField As String
    
    Private responseField As String
    
    Private tokenField As String
    
    Public Sub New()
        MyBase.New()
    End Sub
    
    ''' <summary>
    ''' code is an Integer with no nullable marking, so an absent element leaves it at 0. message,
    ''' response and token are written as xsi:nil when they are Nothing. Unlike FatelCedente, this
    ''' class has no Serializable or SoapType attribute.
    ''' </summary>
    Public Property code() As Integer
        Get
            Return Me.codeField
        End Get
        Set
            Me.codeField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property message() As String
        Get
            Return Me.messageField
        End Get
        Set
            Me.messageField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property response() As String
        Get
            Return Me.responseField
        End Get
        Set
            Me.responseField = value
        End Set
    End Property
    
    <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
    Public Property token() As String
        Get
            Return Me.tokenField
        End Get
        Set
            Me.tokenField = value
        End Set
    End Property
End Class
