Option Strict Off
Option Explicit On

Namespace WSValnotia1
    
    Partial Public Class fatelwV2Service
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function connect(ByVal userName As String, ByVal password As String, ByVal codiceAzienda As String) As <System.Xml.Serialization.XmlElementAttribute("connectReturn")> fatelwV2Return
            ' Me.Invoke sends the array items, in array order, as the parts of an rpc request
            ' named connect in urn:ws.fatelw.valnotia.it, so the order must match the parameter
            ' list. It waits for the reply and returns its parts as an object array.
            Dim results() As Object = Me.Invoke("connect", New Object() {userName, password, codiceAzienda})
            ' Index 0 holds the connectReturn part, already read into a fatelwV2Return, so CType
            ' only casts it. Faults and transport errors come out of Invoke as exceptions, not as
            ' a code.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function disconnect(ByVal token As String) As <System.Xml.Serialization.XmlElementAttribute("disconnectReturn")> fatelwV2Return
            ' Invoke uses the operation name string to find this method's SOAP metadata. Renaming
            ' the function without changing the string breaks the call.
            Dim results() As Object = Me.Invoke("disconnect", New Object() {token})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getState(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("getStateReturn")> fatelwV2Return
            ' The id array goes out as one element with an unqualified item child per id, as
            ' XmlArrayItem sets. For example, {"12","15"} gives two item children.
            Dim results() As Object = Me.Invoke("getState", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getNotificationFile(ByVal token As String, ByVal id As String, ByVal file As String) As <System.Xml.Serialization.XmlElementAttribute("getNotificationFileReturn")> fatelwV2Return
            ' The DF, LI and FP variants below send the same request: token, id and file in that
            ' order. Only the operation name and the return element name differ.
            Dim results() As Object = Me.Invoke("getNotificationFile", New Object() {token, id, file})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getNotificationFileDF(ByVal token As String, ByVal id As String, ByVal file As String) As <System.Xml.Serialization.XmlElementAttribute("getNotificationFileDFReturn")> fatelwV2Return
            Dim results() As Object = Me.Invoke("getNotificationFileDF", New Object() {token, id, file})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getNotificationFileLI(ByVal token As String, ByVal id As String, ByVal file As String) As <System.Xml.Serialization.XmlElementAttribute("getNotificationFileLIReturn")> fatelwV2Return
            Dim results() As Object = Me.Invoke("getNotificationFileLI", New Object() {token, id, file})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getNotificationFileFP(ByVal token As String, ByVal id As String, ByVal file As String, ByVal idUserExt As String) As <System.Xml.Serialization.XmlElementAttribute("getNotificationFileFPReturn")> fatelwV2Return
            ' idUserExt goes out as a fourth part after file. It is the one extra argument this
            ' call has over the other notification calls.
            Dim results() As Object = Me.Invoke("getNotificationFileFP", New Object() {token, id, file, idUserExt})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        Private Sub OngetDocumentFileOPCOperationCompleted(ByVal arg As Object)
            ' getDocumentFileOPCCompletedEvent is the event's backing delegate, and it is Nothing
            ' when no handler is attached. Testing it skips building the args object when nobody
            ' is listening.
            If (Not (Me.getDocumentFileOPCCompletedEvent) Is Nothing) Then
                ' The completion data arrives as Object, and this cast assumes it is the
                ' InvokeCompletedEventArgs produced by the asynchronous invoke.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed on instead of thrown, so a handler has to check
                ' them before reading the results.
                RaiseEvent getDocumentFileOPCCompleted(Me, New getDocumentFileOPCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                ' Nothing or empty text returns here, before New Uri, which would throw on either.
                Return false
            End If
            ' A relative or malformed URL throws UriFormatException here, and this method does not
            ' catch it.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
End Namespace
