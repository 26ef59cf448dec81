Imports System.Xml.Serialization

Namespace WSValnotia1
    
    ''' <summary>
    ''' The single return shape of every fatelwV2Service operation, read by XmlSerializer from the
    ''' rpc/literal reply: unqualified child elements named after the properties.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.4084.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.XmlTypeAttribute([Namespace]:="urn:ws.fatelw.valnotia.it")>  _
    Public Class fatelwV2Return
        
        ''' <summary>
        ''' Backing field for code. Being an Integer, it can't hold Nothing, so a reply that leaves
        ''' out the code element keeps it at 0 and looks the same as a reply that sends 0.
        ''' </summary>
        Private codeField As Integer
        
        ''' <summary>
        ''' Backing field for message. It stays Nothing when the element is absent or marked
        ''' xsi:nil, which IsNullable allows for each of the three strings.
        ''' </summary>
        Private messageField As String
        
        ''' <summary>
        ''' Backing field for response. It is kept as a string rather than a typed object, so the
        ''' caller must parse any structure the text carries.
        ''' </summary>
        Private responseField As String
        
        ''' <summary>
        ''' Backing field for token. The reply's text is stored as received, and this class does no
        ''' trimming or checking.
        ''' </summary>
        Private tokenField As String
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)>  _
        Public Property code() As Integer
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property response() As String
            Get
                Return Me.responseField
            End Get
            Set
                Me.responseField = value
            End Set
        End Property
        
        '''<remarks/>
        <System.Xml.Serialization.XmlElementAttribute(Form:=System.Xml.Schema.XmlSchemaForm.Unqualified, IsNullable:=true)>  _
        Public Property token() As String
            Get
                Return Me.tokenField
            End Get
            Set
                Me.tokenField = value
            End Set
        End Property
    End Class
    
End Namespace
