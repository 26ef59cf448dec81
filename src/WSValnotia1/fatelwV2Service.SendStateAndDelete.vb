' Client proxy for a remote SOAP service. Each operation has three parts. A blocking method calls
' Invoke and casts the first returned element to fatelwV2Return. An Async overload without
' userState forwards to the one with userState. That longer overload stores a callback delegate in
' a field on first use and starts InvokeAsync. The callback then raises a typed Completed event.
' Uploads send a file and its hash as base64 byte arrays with an isLast flag. State queries send a
' token and an array of ids, and deletions send a token and one id.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSValnotia1
    
    Partial Public Class fatelwV2Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function sendDocumentDF(ByVal token As String, ByVal fileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal file() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal hashFile() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal descriptor() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal hashDescriptor() As Byte, ByVal isLast As Boolean) As <System.Xml.Serialization.XmlElementAttribute("sendDocumentDFReturn")> fatelwV2Return
            ' Invoke looks up the operation by this string among the proxy's SOAP-attributed
            ' methods, so the string must match the method name exactly. The array is serialized
            ' by position, so its order must follow the parameter list, with isLast in the seventh
            ' slot. A server fault arrives here as a SoapException and an HTTP failure as a
            ' WebException, both thrown to the caller.
            Dim results() As Object = Me.Invoke("sendDocumentDF", New Object() {token, fileName, file, hashFile, descriptor, hashDescriptor, isLast})
            ' The response has one return part, the sendDocumentDFReturn element, so slot 0 holds
            ' the whole deserialized answer. If that element is absent the slot is Nothing, CType
            ' passes Nothing through, and callers must check before reading members.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub sendDocumentDFAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal descriptor() As Byte, ByVal hashDescriptor() As Byte, ByVal isLast As Boolean)
            ' Shortcut overload that supplies Nothing as userState. With Nothing, the completion
            ' event cannot tell this call from other pending sendDocumentDF calls, so use the
            ' longer overload when several uploads run at once.
            Me.sendDocumentDFAsync(token, fileName, file, hashFile, descriptor, hashDescriptor, isLast, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub sendDocumentDFAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal descriptor() As Byte, ByVal hashDescriptor() As Byte, ByVal isLast As Boolean, ByVal userState As Object)
            ' The callback delegate is built on the first asynchronous call and kept for later
            ' ones, so every sendDocumentDF completion goes through the same handler.
            If (Me.sendDocumentDFOperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance, so completions of calls started on one proxy
                ' object raise events only on that object.
                Me.sendDocumentDFOperationCompleted = AddressOf Me.OnsendDocumentDFOperationCompleted
            End If
            ' InvokeAsync returns at once. The argument array must mirror the synchronous call's
            ' order, or the two paths send differently shaped requests. When the exchange ends,
            ' the stored callback receives the results, any error, the cancelled flag and this
            ' userState.
            Me.InvokeAsync("sendDocumentDF", New Object() {token, fileName, file, hashFile, descriptor, hashDescriptor, isLast}, Me.sendDocumentDFOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for sendDocumentDFAsync. The base class posts it through the
        ''' asynchronous operation captured when the call started, so with a synchronization
        ''' context, such as a UI thread, the event is raised back on that context.
        ''' </summary>
        Private Sub OnsendDocumentDFOperationCompleted(ByVal arg As Object)
            ' sendDocumentDFCompletedEvent is the hidden backing field Visual Basic creates for
            ' the sendDocumentDFCompleted event. It is Nothing when no handler is attached, and
            ' then the outcome, including any error, is dropped without notice.
            If (Not (Me.sendDocumentDFCompletedEvent) Is Nothing) Then
                ' This callback is only registered with InvokeAsync, which hands it an
                ' InvokeCompletedEventArgs, so the cast matches what the base class supplies.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged into the typed
                ' arguments. When Error is set or the call was cancelled, Results carries no
                ' usable answer, so handlers should test those first.
                RaiseEvent sendDocumentDFCompleted(Me, New sendDocumentDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function sendDocumentLI(ByVal token As String, ByVal fileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal file() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal hashFile() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal descriptor() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal hashDescriptor() As Byte, ByVal isLast As Boolean) As <System.Xml.Serialization.XmlElementAttribute("sendDocumentLIReturn")> fatelwV2Return
            ' Same seven-part upload layout as sendDocumentDF. Only the operation name and the
            ' expected return element, sendDocumentLIReturn, differ, so a change to the shared
            ' layout has to be applied to both methods.
            Dim results() As Object = Me.Invoke("sendDocumentLI", New Object() {token, fileName, file, hashFile, descriptor, hashDescriptor, isLast})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub sendDocumentLIAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal descriptor() As Byte, ByVal hashDescriptor() As Byte, ByVal isLast As Boolean)
            ' Forwards with a Nothing userState to the eight-argument overload, which does the
            ' work.
            Me.sendDocumentLIAsync(token, fileName, file, hashFile, descriptor, hashDescriptor, isLast, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub sendDocumentLIAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal descriptor() As Byte, ByVal hashDescriptor() As Byte, ByVal isLast As Boolean, ByVal userState As Object)
            ' Each operation keeps its own delegate field. Completions of different operations
            ' therefore raise different events, even while several are pending together on the
            ' same proxy.
            If (Me.sendDocumentLIOperationCompleted Is Nothing) Then
                Me.sendDocumentLIOperationCompleted = AddressOf Me.OnsendDocumentLIOperationCompleted
            End If
            ' Sent with the same positional array as the synchronous sendDocumentLI. Editing one
            ' array without the other would make the asynchronous path send a request the server
            ' reads differently.
            Me.InvokeAsync("sendDocumentLI", New Object() {token, fileName, file, hashFile, descriptor, hashDescriptor, isLast}, Me.sendDocumentLIOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the untyped completion into sendDocumentLICompleted. The handler check happens
        ''' when the call finishes, so a handler removed after the call started receives nothing.
        ''' </summary>
        Private Sub OnsendDocumentLIOperationCompleted(ByVal arg As Object)
            If (Not (Me.sendDocumentLICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sendDocumentLICompleted(Me, New sendDocumentLICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function sendDocumentFP(ByVal token As String, ByVal fileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal file() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal hashFile() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal descriptor() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal hashDescriptor() As Byte, ByVal isLast As Boolean, ByVal stato As String) As <System.Xml.Serialization.XmlElementAttribute("sendDocumentFPReturn")> fatelwV2Return
            ' This upload adds an eighth part, stato, after isLast. Parts are matched by position,
            ' so stato must stay last in this array and in the asynchronous one.
            Dim results() As Object = Me.Invoke("sendDocumentFP", New Object() {token, fileName, file, hashFile, descriptor, hashDescriptor, isLast, stato})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub sendDocumentFPAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal descriptor() As Byte, ByVal hashDescriptor() As Byte, ByVal isLast As Boolean, ByVal stato As String)
            ' In the nine-argument overload userState comes after stato, so the Nothing here fills
            ' userState, not stato.
            Me.sendDocumentFPAsync(token, fileName, file, hashFile, descriptor, hashDescriptor, isLast, stato, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub sendDocumentFPAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal descriptor() As Byte, ByVal hashDescriptor() As Byte, ByVal isLast As Boolean, ByVal stato As String, ByVal userState As Object)
            ' Created once, like the other operation callbacks, and reused for every later
            ' sendDocumentFPAsync call.
            If (Me.sendDocumentFPOperationCompleted Is Nothing) Then
                Me.sendDocumentFPOperationCompleted = AddressOf Me.OnsendDocumentFPOperationCompleted
            End If
            ' Eight parts mirroring sendDocumentFP. userState goes to InvokeAsync separately, not
            ' inside the array, so it stays on the client and never reaches the server.
            Me.InvokeAsync("sendDocumentFP", New Object() {token, fileName, file, hashFile, descriptor, hashDescriptor, isLast, stato}, Me.sendDocumentFPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The userState given to sendDocumentFPAsync comes back here unchanged, which lets a
        ''' sendDocumentFPCompleted handler match each result to its request.
        ''' </summary>
        Private Sub OnsendDocumentFPOperationCompleted(ByVal arg As Object)
            If (Not (Me.sendDocumentFPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sendDocumentFPCompleted(Me, New sendDocumentFPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function sendDocuments(ByVal token As String, ByVal fileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal file() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal hashFile() As Byte, ByVal isLast As Boolean) As <System.Xml.Serialization.XmlElementAttribute("sendDocumentsReturn")> fatelwV2Return
            ' This upload sends only the file and its hash, without the descriptor pair, so the
            ' request has five parts. The array is two slots shorter than sendDocumentDF's and
            ' must keep isLast in the fifth slot.
            Dim results() As Object = Me.Invoke("sendDocuments", New Object() {token, fileName, file, hashFile, isLast})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub sendDocumentsAsync1(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal isLast As Boolean)
            ' The asynchronous method is named sendDocumentsAsync1, while the remote operation,
            ' callback field and event keep the name sendDocuments. Callers must use this name to
            ' start the call.
            Me.sendDocumentsAsync1(token, fileName, file, hashFile, isLast, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub sendDocumentsAsync1(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal isLast As Boolean, ByVal userState As Object)
            ' Field and handler follow the operation name sendDocuments, not the method name
            ' sendDocumentsAsync1.
            If (Me.sendDocumentsOperationCompleted Is Nothing) Then
                Me.sendDocumentsOperationCompleted = AddressOf Me.OnsendDocumentsOperationCompleted
            End If
            ' The operation string is sendDocuments, the same as in the synchronous method, so
            ' both paths reach one remote operation with the same five-part array.
            Me.InvokeAsync("sendDocuments", New Object() {token, fileName, file, hashFile, isLast}, Me.sendDocumentsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises sendDocumentsCompleted. Callers of sendDocumentsAsync1 subscribe to this event to
        ''' get the result.
        ''' </summary>
        Private Sub OnsendDocumentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.sendDocumentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sendDocumentsCompleted(Me, New sendDocumentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getStateFP(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("getStateFPReturn")> fatelwV2Return
            ' XmlArrayItemAttribute writes the id array as unqualified item elements, one per
            ' string, so one request can ask about several documents. The whole answer comes back
            ' in a single fatelwV2Return.
            Dim results() As Object = Me.Invoke("getStateFP", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getStateFPAsync(ByVal token As String, ByVal id() As String)
            ' Forwards to the three-argument overload with no user state.
            Me.getStateFPAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getStateFPAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.getStateFPOperationCompleted Is Nothing) Then
                Me.getStateFPOperationCompleted = AddressOf Me.OngetStateFPOperationCompleted
            End If
            ' Only token and id are sent. userState stays on the client and is returned through
            ' getStateFPCompleted.
            Me.InvokeAsync("getStateFP", New Object() {token, id}, Me.getStateFPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises getStateFPCompleted only when a handler is attached. Results, error and the
        ''' cancelled flag pass through unchanged.
        ''' </summary>
        Private Sub OngetStateFPOperationCompleted(ByVal arg As Object)
            If (Not (Me.getStateFPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getStateFPCompleted(Me, New getStateFPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getStateDF(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("getStateDFReturn")> fatelwV2Return
            ' Same request shape as getStateFP, a token plus an item list of ids, sent to
            ' getStateDF and read back from the getStateDFReturn element.
            Dim results() As Object = Me.Invoke("getStateDF", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getStateDFAsync(ByVal token As String, ByVal id() As String)
            ' Shortcut without userState, forwarding to the overload below.
            Me.getStateDFAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getStateDFAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.getStateDFOperationCompleted Is Nothing) Then
                Me.getStateDFOperationCompleted = AddressOf Me.OngetStateDFOperationCompleted
            End If
            ' After the callback is wired up, the request starts with the same two-part array as
            ' the synchronous getStateDF.
            Me.InvokeAsync("getStateDF", New Object() {token, id}, Me.getStateDFOperationCompleted, userState)
        End Sub
        
        Private Sub OngetStateDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.getStateDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getStateDFCompleted(Me, New getStateDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getStateLI(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("getStateLIReturn")> fatelwV2Return
            ' Another two-part state query. The item name on id comes from XmlArrayItemAttribute,
            ' so removing that attribute would change the element names the server receives.
            Dim results() As Object = Me.Invoke("getStateLI", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getStateLIAsync(ByVal token As String, ByVal id() As String)
            Me.getStateLIAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getStateLIAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.getStateLIOperationCompleted Is Nothing) Then
                Me.getStateLIOperationCompleted = AddressOf Me.OngetStateLIOperationCompleted
            End If
            ' Starts getStateLI asynchronously. Its result arrives through getStateLICompleted,
            ' not as a return value.
            Me.InvokeAsync("getStateLI", New Object() {token, id}, Me.getStateLIOperationCompleted, userState)
        End Sub
        
        Private Sub OngetStateLIOperationCompleted(ByVal arg As Object)
            If (Not (Me.getStateLICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getStateLICompleted(Me, New getStateLICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getStateOPC(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("getStateOPCReturn")> fatelwV2Return
            ' Two-part query to getStateOPC. The answer is read from the getStateOPCReturn element
            ' named on the return type.
            Dim results() As Object = Me.Invoke("getStateOPC", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getStateOPCAsync(ByVal token As String, ByVal id() As String)
            Me.getStateOPCAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getStateOPCAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.getStateOPCOperationCompleted Is Nothing) Then
                Me.getStateOPCOperationCompleted = AddressOf Me.OngetStateOPCOperationCompleted
            End If
            ' Uses the lazily created getStateOPC callback, so the result is reported by
            ' getStateOPCCompleted.
            Me.InvokeAsync("getStateOPC", New Object() {token, id}, Me.getStateOPCOperationCompleted, userState)
        End Sub
        
        Private Sub OngetStateOPCOperationCompleted(ByVal arg As Object)
            If (Not (Me.getStateOPCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getStateOPCCompleted(Me, New getStateOPCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getStatePSND(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("getStatePSNDReturn")> fatelwV2Return
            ' Two-part query to getStatePSND. As with the other queries, the operation string must
            ' match this method's name for Invoke to find it.
            Dim results() As Object = Me.Invoke("getStatePSND", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getStatePSNDAsync(ByVal token As String, ByVal id() As String)
            Me.getStatePSNDAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getStatePSNDAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.getStatePSNDOperationCompleted Is Nothing) Then
                Me.getStatePSNDOperationCompleted = AddressOf Me.OngetStatePSNDOperationCompleted
            End If
            ' Starts getStatePSND without blocking. Any fault is not thrown here but delivered in
            ' the Error of getStatePSNDCompleted.
            Me.InvokeAsync("getStatePSND", New Object() {token, id}, Me.getStatePSNDOperationCompleted, userState)
        End Sub
        
        Private Sub OngetStatePSNDOperationCompleted(ByVal arg As Object)
            If (Not (Me.getStatePSNDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getStatePSNDCompleted(Me, New getStatePSNDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getCodiState(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("getCodiStateReturn")> fatelwV2Return
            ' Two-part query to getCodiState, read back from getCodiStateReturn.
            Dim results() As Object = Me.Invoke("getCodiState", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCodiStateAsync(ByVal token As String, ByVal id() As String)
            Me.getCodiStateAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCodiStateAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.getCodiStateOperationCompleted Is Nothing) Then
                Me.getCodiStateOperationCompleted = AddressOf Me.OngetCodiStateOperationCompleted
            End If
            ' Asynchronous getCodiState. A Nothing userState from the short overload is returned
            ' as Nothing in the event arguments.
            Me.InvokeAsync("getCodiState", New Object() {token, id}, Me.getCodiStateOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCodiStateOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCodiStateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCodiStateCompleted(Me, New getCodiStateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getCodiStateFP(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("getCodiStateFPReturn")> fatelwV2Return
            ' Same token-and-ids layout, sent to getCodiStateFP.
            Dim results() As Object = Me.Invoke("getCodiStateFP", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCodiStateFPAsync(ByVal token As String, ByVal id() As String)
            Me.getCodiStateFPAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCodiStateFPAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.getCodiStateFPOperationCompleted Is Nothing) Then
                Me.getCodiStateFPOperationCompleted = AddressOf Me.OngetCodiStateFPOperationCompleted
            End If
            ' The request array mirrors the synchronous getCodiStateFP, token first and id second.
            Me.InvokeAsync("getCodiStateFP", New Object() {token, id}, Me.getCodiStateFPOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCodiStateFPOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCodiStateFPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCodiStateFPCompleted(Me, New getCodiStateFPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getCodiStateDF(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("getCodiStateDFReturn")> fatelwV2Return
            ' Same token-and-ids layout, sent to getCodiStateDF and read from
            ' getCodiStateDFReturn.
            Dim results() As Object = Me.Invoke("getCodiStateDF", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCodiStateDFAsync(ByVal token As String, ByVal id() As String)
            Me.getCodiStateDFAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCodiStateDFAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.getCodiStateDFOperationCompleted Is Nothing) Then
                Me.getCodiStateDFOperationCompleted = AddressOf Me.OngetCodiStateDFOperationCompleted
            End If
            ' Starts getCodiStateDF asynchronously. Completion goes through
            ' OngetCodiStateDFOperationCompleted to getCodiStateDFCompleted.
            Me.InvokeAsync("getCodiStateDF", New Object() {token, id}, Me.getCodiStateDFOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCodiStateDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCodiStateDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCodiStateDFCompleted(Me, New getCodiStateDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getCodiStateLI(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("getCodiStateLIReturn")> fatelwV2Return
            ' Same token-and-ids layout, sent to getCodiStateLI.
            Dim results() As Object = Me.Invoke("getCodiStateLI", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCodiStateLIAsync(ByVal token As String, ByVal id() As String)
            Me.getCodiStateLIAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCodiStateLIAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.getCodiStateLIOperationCompleted Is Nothing) Then
                Me.getCodiStateLIOperationCompleted = AddressOf Me.OngetCodiStateLIOperationCompleted
            End If
            ' Asynchronous getCodiStateLI with the shared callback field for that operation.
            Me.InvokeAsync("getCodiStateLI", New Object() {token, id}, Me.getCodiStateLIOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCodiStateLIOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCodiStateLICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCodiStateLICompleted(Me, New getCodiStateLICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getCodiStateNSO(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("getCodiStateNSOReturn")> fatelwV2Return
            ' Same token-and-ids layout, sent to getCodiStateNSO and read from
            ' getCodiStateNSOReturn.
            Dim results() As Object = Me.Invoke("getCodiStateNSO", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCodiStateNSOAsync(ByVal token As String, ByVal id() As String)
            Me.getCodiStateNSOAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCodiStateNSOAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.getCodiStateNSOOperationCompleted Is Nothing) Then
                Me.getCodiStateNSOOperationCompleted = AddressOf Me.OngetCodiStateNSOOperationCompleted
            End If
            ' Starts getCodiStateNSO asynchronously. userState is returned in
            ' getCodiStateNSOCompleted.
            Me.InvokeAsync("getCodiStateNSO", New Object() {token, id}, Me.getCodiStateNSOOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCodiStateNSOOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCodiStateNSOCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCodiStateNSOCompleted(Me, New getCodiStateNSOCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function delDocument(ByVal token As String, ByVal id As String) As <System.Xml.Serialization.XmlElementAttribute("delDocumentReturn")> fatelwV2Return
            ' Unlike the state queries, deletion takes one id string, not an array. It is
            ' serialized as a single element, so each document needs its own call.
            Dim results() As Object = Me.Invoke("delDocument", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub delDocumentAsync(ByVal token As String, ByVal id As String)
            ' Forwards with no user state. Several pending deletions then cannot be told apart in
            ' delDocumentCompleted.
            Me.delDocumentAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub delDocumentAsync(ByVal token As String, ByVal id As String, ByVal userState As Object)
            If (Me.delDocumentOperationCompleted Is Nothing) Then
                Me.delDocumentOperationCompleted = AddressOf Me.OndelDocumentOperationCompleted
            End If
            ' The two-part array matches delDocument. The server's answer arrives only through the
            ' completion event.
            Me.InvokeAsync("delDocument", New Object() {token, id}, Me.delDocumentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises delDocumentCompleted. Without a handler, a failed deletion goes unreported on
        ''' this path.
        ''' </summary>
        Private Sub OndelDocumentOperationCompleted(ByVal arg As Object)
            If (Not (Me.delDocumentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent delDocumentCompleted(Me, New delDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function delDocumentDF(ByVal token As String, ByVal id As String) As <System.Xml.Serialization.XmlElementAttribute("delDocumentDFReturn")> fatelwV2Return
            ' Single-id deletion routed to delDocumentDF, with the answer read from the
            ' delDocumentDFReturn element.
            Dim results() As Object = Me.Invoke("delDocumentDF", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub delDocumentDFAsync(ByVal token As String, ByVal id As String)
            ' Shortcut overload for delDocumentDFAsync with a Nothing userState.
            Me.delDocumentDFAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub delDocumentDFAsync(ByVal token As String, ByVal id As String, ByVal userState As Object)
            If (Me.delDocumentDFOperationCompleted Is Nothing) Then
                Me.delDocumentDFOperationCompleted = AddressOf Me.OndelDocumentDFOperationCompleted
            End If
            ' Starts delDocumentDF without blocking, using the callback field created just above.
            Me.InvokeAsync("delDocumentDF", New Object() {token, id}, Me.delDocumentDFOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the untyped completion into delDocumentDFCompletedEventArgs and raises
        ''' delDocumentDFCompleted.
        ''' </summary>
        Private Sub OndelDocumentDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.delDocumentDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent delDocumentDFCompleted(Me, New delDocumentDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function delDocumentLI(ByVal token As String, ByVal id As String) As <System.Xml.Serialization.XmlElementAttribute("delDocumentLIReturn")> fatelwV2Return
            ' Single-id deletion routed to delDocumentLI. As elsewhere, the operation string must
            ' match this method's name.
            Dim results() As Object = Me.Invoke("delDocumentLI", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub delDocumentLIAsync(ByVal token As String, ByVal id As String)
            ' Forwards to the delDocumentLIAsync overload that takes a userState, passing Nothing
            ' for it.
            Me.delDocumentLIAsync(token, id, Nothing)
        End Sub
        
    End Class
    
End Namespace
