' Wraps remote SOAP operations as methods on a SoapHttpClientProtocol subclass. Each operation
' sends a token plus either one id string or an array of ids, and a few operations send extra
' arguments; every reply comes back as a fatelwV2Return. Most operations come in three forms: a
' blocking function that calls Invoke, a pair of Async overloads that call InvokeAsync, and a
' private callback that turns the library's completion into a public event. The only state they
' share is one cached completion delegate per operation and the event behind it, so a caller must
' attach an event handler before starting an Async call.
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
        Public Overloads Sub delDocumentLIAsync(ByVal token As String, ByVal id As String, ByVal userState As Object)
            ' The completion delegate is created on the first call and kept in the field, so every
            ' later call of this operation reuses the same SendOrPostCallback. It points at the
            ' private handler below.
            If (Me.delDocumentLIOperationCompleted Is Nothing) Then
                Me.delDocumentLIOperationCompleted = AddressOf Me.OndelDocumentLIOperationCompleted
            End If
            ' InvokeAsync returns at once. The token and id become the request parts in that
            ' order. userState comes back unchanged in the event args, so a caller can match
            ' replies to requests or cancel this call with CancelAsync(userState).
            Me.InvokeAsync("delDocumentLI", New Object() {token, id}, Me.delDocumentLIOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a delDocumentLIAsync call finishes, whether by reply, fault or cancellation.
        ''' The library posts it through the SynchronizationContext captured when the call began, so
        ''' on a UI thread the event is raised on that thread.
        ''' </summary>
        Private Sub OndelDocumentLIOperationCompleted(ByVal arg As Object)
            ' delDocumentLICompletedEvent is the hidden backing field that Visual Basic creates
            ' for the delDocumentLICompleted event. It stays Nothing while no handler is attached,
            ' and in that case the outcome, including any error, is dropped without notice.
            If (Not (Me.delDocumentLICompletedEvent) Is Nothing) Then
                ' The callback signature carries only Object, so the argument is cast back to the
                ' InvokeCompletedEventArgs that the library passed in.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed along unread. Nothing is
                ' thrown here, so a failed call reaches the caller only through the Error property
                ' that the handler sees.
                RaiseEvent delDocumentLICompleted(Me, New delDocumentLICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function delDocumentOPC(ByVal token As String, ByVal id As String) As <System.Xml.Serialization.XmlElementAttribute("delDocumentOPCReturn")> fatelwV2Return
            ' Invoke finds the SOAP description of the operation by this name string, so it must
            ' stay identical to the function name; renaming one without the other fails only at
            ' run time. The array is serialized by position and must follow the declared parameter
            ' order, token first. The request goes out as RPC/literal in the
            ' urn:ws.fatelw.valnotia.it namespace, and the reply is read from the
            ' delDocumentOPCReturn element named on the return type.
            Dim results() As Object = Me.Invoke("delDocumentOPC", New Object() {token, id})
            ' Invoke blocks until the response is read. It throws instead of returning when the
            ' server answers with a SOAP fault (SoapException) or the transport fails
            ' (WebException), within the limit set by the Timeout property. With no ByRef
            ' parameters, the result array holds only the return value, at index 0.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub delDocumentOPCAsync(ByVal token As String, ByVal id As String)
            ' Passing Nothing as userState leaves the reply without a caller tag. A handler then
            ' cannot tell two concurrent delDocumentOPC calls apart, and CancelAsync cannot single
            ' out this call.
            Me.delDocumentOPCAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub delDocumentOPCAsync(ByVal token As String, ByVal id As String, ByVal userState As Object)
            ' Testing for Nothing first keeps one delegate for this operation for the life of the
            ' client instead of allocating one per call. Other operations keep their own fields.
            If (Me.delDocumentOPCOperationCompleted Is Nothing) Then
                Me.delDocumentOPCOperationCompleted = AddressOf Me.OndelDocumentOPCOperationCompleted
            End If
            ' Subscribe to delDocumentOPCCompleted before making this call. If a reply arrives
            ' while no handler is attached, the callback below discards it.
            Me.InvokeAsync("delDocumentOPC", New Object() {token, id}, Me.delDocumentOPCOperationCompleted, userState)
        End Sub
        
        Private Sub OndelDocumentOPCOperationCompleted(ByVal arg As Object)
            ' The event is raised only when at least one handler is attached. With no handler,
            ' neither the result nor an exception from the call reaches the caller.
            If (Not (Me.delDocumentOPCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args object wraps the raw Results array. The fatelwV2Return reply is
                ' expected in its first element, as in the blocking function above.
                RaiseEvent delDocumentOPCCompleted(Me, New delDocumentOPCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function delDocumentPSND(ByVal token As String, ByVal id As String) As <System.Xml.Serialization.XmlElementAttribute("delDocumentPSNDReturn")> fatelwV2Return
            ' delDocumentPSND has the same request shape as delDocumentOPC: two strings sent by
            ' position under the operation name.
            Dim results() As Object = Me.Invoke("delDocumentPSND", New Object() {token, id})
            ' If results(0) is Nothing, for example because the reply carries no return value,
            ' CType yields Nothing rather than throwing. Callers should therefore test the result
            ' before reading its members.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub delDocumentPSNDAsync(ByVal token As String, ByVal id As String)
            ' This overload only forwards to the three-argument form with a Nothing state, so both
            ' paths share one delegate and one event.
            Me.delDocumentPSNDAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub delDocumentPSNDAsync(ByVal token As String, ByVal id As String, ByVal userState As Object)
            ' The delegate field is written without a lock. Two threads calling at the same moment
            ' could each assign one, which is harmless because both point at the same handler.
            If (Me.delDocumentPSNDOperationCompleted Is Nothing) Then
                Me.delDocumentPSNDOperationCompleted = AddressOf Me.OndelDocumentPSNDOperationCompleted
            End If
            ' The operation name and parameter order here must match delDocumentPSND exactly,
            ' since the async path does not go through the blocking function.
            Me.InvokeAsync("delDocumentPSND", New Object() {token, id}, Me.delDocumentPSNDOperationCompleted, userState)
        End Sub
        
        Private Sub OndelDocumentPSNDOperationCompleted(ByVal arg As Object)
            ' Checked on the thread the library posts to, so handlers attached later than this
            ' check miss the reply.
            If (Not (Me.delDocumentPSNDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A new delDocumentPSNDCompletedEventArgs is built for each completion and carries
                ' the same four values the library reported.
                RaiseEvent delDocumentPSNDCompleted(Me, New delDocumentPSNDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getDocuments(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("getDocumentsReturn")> fatelwV2Return
            ' Unlike the delete calls, getDocuments takes an array of ids as a single request
            ' part. The XmlArrayItem attribute writes each string as an unqualified element named
            ' item, so {"7","9"} goes out as two item children in that order.
            Dim results() As Object = Me.Invoke("getDocuments", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDocumentsAsync(ByVal token As String, ByVal id() As String)
            ' The array is handed on as is, without copying, so the caller's id array is what gets
            ' serialized.
            Me.getDocumentsAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDocumentsAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            ' The getDocuments delegate is cached the same way as the single-id operations, one
            ' per operation name.
            If (Me.getDocumentsOperationCompleted Is Nothing) Then
                Me.getDocumentsOperationCompleted = AddressOf Me.OngetDocumentsOperationCompleted
            End If
            ' The id array is placed in the second slot to match the declared parameter order of
            ' getDocuments.
            Me.InvokeAsync("getDocuments", New Object() {token, id}, Me.getDocumentsOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentsOperationCompleted(ByVal arg As Object)
            ' No handler means no notification, and a fault in the reply is lost along with the
            ' data.
            If (Not (Me.getDocumentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The handler receives the sender as this client instance, so one handler can
                ' serve several client objects and tell them apart.
                RaiseEvent getDocumentsCompleted(Me, New getDocumentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getDocumentsFP(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("getDocumentsFPReturn")> fatelwV2Return
            ' getDocumentsFP has the same token-plus-array request as getDocuments. Only the
            ' operation name and the name of the return element differ.
            Dim results() As Object = Me.Invoke("getDocumentsFP", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDocumentsFPAsync(ByVal token As String, ByVal id() As String)
            ' This overload defaults userState to Nothing, so the handler sees Nothing in
            ' UserState for this call.
            Me.getDocumentsFPAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDocumentsFPAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.getDocumentsFPOperationCompleted Is Nothing) Then
                Me.getDocumentsFPOperationCompleted = AddressOf Me.OngetDocumentsFPOperationCompleted
            End If
            ' The async request uses the same two-element parameter array as the blocking
            ' function. If one changes, the other must change to match.
            Me.InvokeAsync("getDocumentsFP", New Object() {token, id}, Me.getDocumentsFPOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentsFPOperationCompleted(ByVal arg As Object)
            ' Guarded by the backing field of getDocumentsFPCompleted, so completions with no
            ' listener do nothing.
            If (Not (Me.getDocumentsFPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentsFPCompleted(Me, New getDocumentsFPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getDocumentsDF(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("getDocumentsDFReturn")> fatelwV2Return
            ' getDocumentsDF sends the token and the id array. Its reply is read from the
            ' getDocumentsDFReturn element and cast to fatelwV2Return.
            Dim results() As Object = Me.Invoke("getDocumentsDF", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDocumentsDFAsync(ByVal token As String, ByVal id() As String)
            ' This overload exists so callers that do not need to correlate replies can skip the
            ' state argument.
            Me.getDocumentsDFAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDocumentsDFAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.getDocumentsDFOperationCompleted Is Nothing) Then
                Me.getDocumentsDFOperationCompleted = AddressOf Me.OngetDocumentsDFOperationCompleted
            End If
            ' The call is queued and this method returns before any network traffic finishes.
            ' Exceptions from the request surface later through Error, not here.
            Me.InvokeAsync("getDocumentsDF", New Object() {token, id}, Me.getDocumentsDFOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentsDFOperationCompleted(ByVal arg As Object)
            ' The event is raised only for getDocumentsDF completions, because only this
            ' operation's cached delegate points at this handler.
            If (Not (Me.getDocumentsDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentsDFCompleted(Me, New getDocumentsDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getDocumentsLI(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("getDocumentsLIReturn")> fatelwV2Return
            ' getDocumentsLI follows the same array pattern. An empty id array is still sent as a
            ' request part containing no item elements.
            Dim results() As Object = Me.Invoke("getDocumentsLI", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDocumentsLIAsync(ByVal token As String, ByVal id() As String)
            Me.getDocumentsLIAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDocumentsLIAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.getDocumentsLIOperationCompleted Is Nothing) Then
                Me.getDocumentsLIOperationCompleted = AddressOf Me.OngetDocumentsLIOperationCompleted
            End If
            ' The state object passed here is the one that CancelAsync expects if this request
            ' must be abandoned before its reply arrives.
            Me.InvokeAsync("getDocumentsLI", New Object() {token, id}, Me.getDocumentsLIOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentsLIOperationCompleted(ByVal arg As Object)
            ' A cancelled call still comes through here, with Cancelled set to True in the args.
            If (Not (Me.getDocumentsLICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentsLICompleted(Me, New getDocumentsLICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getDocumentsOPC(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("getDocumentsOPCReturn")> fatelwV2Return
            ' getDocumentsOPC sends the token and the id array and returns a fatelwV2Return.
            Dim results() As Object = Me.Invoke("getDocumentsOPC", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDocumentsOPCAsync(ByVal token As String, ByVal id() As String)
            Me.getDocumentsOPCAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDocumentsOPCAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.getDocumentsOPCOperationCompleted Is Nothing) Then
                Me.getDocumentsOPCOperationCompleted = AddressOf Me.OngetDocumentsOPCOperationCompleted
            End If
            ' This call is asynchronous, like the other Async methods, so overlapping calls on one
            ' client instance are possible if each uses its own userState.
            Me.InvokeAsync("getDocumentsOPC", New Object() {token, id}, Me.getDocumentsOPCOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentsOPCOperationCompleted(ByVal arg As Object)
            ' Raises getDocumentsOPCCompleted only when a subscriber exists, on the context
            ' captured at call time.
            If (Not (Me.getDocumentsOPCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentsOPCCompleted(Me, New getDocumentsOPCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getDocumentsPSND(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("getDocumentsPSNDReturn")> fatelwV2Return
            ' getDocumentsPSND uses the same request layout as the other getDocuments variants.
            ' The reply element name is the only distinction on the wire besides the operation
            ' name.
            Dim results() As Object = Me.Invoke("getDocumentsPSND", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDocumentsPSNDAsync(ByVal token As String, ByVal id() As String)
            Me.getDocumentsPSNDAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDocumentsPSNDAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.getDocumentsPSNDOperationCompleted Is Nothing) Then
                Me.getDocumentsPSNDOperationCompleted = AddressOf Me.OngetDocumentsPSNDOperationCompleted
            End If
            ' The completion delegate is assigned just above on first use, so it is never Nothing
            ' when passed here.
            Me.InvokeAsync("getDocumentsPSND", New Object() {token, id}, Me.getDocumentsPSNDOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentsPSNDOperationCompleted(ByVal arg As Object)
            ' The same silent-drop rule applies here: a getDocumentsPSND result with no listener
            ' is discarded.
            If (Not (Me.getDocumentsPSNDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentsPSNDCompleted(Me, New getDocumentsPSNDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function exportZipFA(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("exportZipFAReturn")> fatelwV2Return
            ' exportZipFA takes the token and an array of ids, like the getDocuments family.
            ' Whatever the server returns is delivered as a single fatelwV2Return.
            Dim results() As Object = Me.Invoke("exportZipFA", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub exportZipFAAsync(ByVal token As String, ByVal id() As String)
            ' This overload forwards to the three-argument exportZipFAAsync with no caller state.
            Me.exportZipFAAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub exportZipFAAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.exportZipFAOperationCompleted Is Nothing) Then
                Me.exportZipFAOperationCompleted = AddressOf Me.OnexportZipFAOperationCompleted
            End If
            ' Requests started through exportZipFAAsync complete through
            ' OnexportZipFAOperationCompleted, not through the blocking exportZipFA.
            Me.InvokeAsync("exportZipFA", New Object() {token, id}, Me.exportZipFAOperationCompleted, userState)
        End Sub
        
        Private Sub OnexportZipFAOperationCompleted(ByVal arg As Object)
            ' The result is wrapped in exportZipFACompletedEventArgs only when a handler is
            ' attached.
            If (Not (Me.exportZipFACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent exportZipFACompleted(Me, New exportZipFACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function exportZipFP(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("exportZipFPReturn")> fatelwV2Return
            ' exportZipFP sends the same parameters as exportZipFA under its own operation name
            ' and reply element.
            Dim results() As Object = Me.Invoke("exportZipFP", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub exportZipFPAsync(ByVal token As String, ByVal id() As String)
            Me.exportZipFPAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub exportZipFPAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.exportZipFPOperationCompleted Is Nothing) Then
                Me.exportZipFPOperationCompleted = AddressOf Me.OnexportZipFPOperationCompleted
            End If
            ' This method returns before the reply arrives. Read the outcome in
            ' exportZipFPCompleted, checking Error and Cancelled before touching the result.
            Me.InvokeAsync("exportZipFP", New Object() {token, id}, Me.exportZipFPOperationCompleted, userState)
        End Sub
        
        Private Sub OnexportZipFPOperationCompleted(ByVal arg As Object)
            ' Subscribers to exportZipFPCompleted get the library's results array wrapped in the
            ' event args.
            If (Not (Me.exportZipFPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent exportZipFPCompleted(Me, New exportZipFPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getEsitoExport(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("getEsitoExportReturn")> fatelwV2Return
            ' getEsitoExport also takes an array of ids, serialized as item elements, and returns
            ' a fatelwV2Return.
            Dim results() As Object = Me.Invoke("getEsitoExport", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getEsitoExportAsync(ByVal token As String, ByVal id() As String)
            Me.getEsitoExportAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getEsitoExportAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.getEsitoExportOperationCompleted Is Nothing) Then
                Me.getEsitoExportOperationCompleted = AddressOf Me.OngetEsitoExportOperationCompleted
            End If
            ' The parameter array has the same two slots as the blocking getEsitoExport, in the
            ' same order.
            Me.InvokeAsync("getEsitoExport", New Object() {token, id}, Me.getEsitoExportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetEsitoExportOperationCompleted(ByVal arg As Object)
            ' Completion for getEsitoExportAsync, raised only when a handler is present.
            If (Not (Me.getEsitoExportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getEsitoExportCompleted(Me, New getEsitoExportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getDocumentFile(ByVal token As String, ByVal id As String) As <System.Xml.Serialization.XmlElementAttribute("getDocumentFileReturn")> fatelwV2Return
            ' getDocumentFile takes a single id string rather than an array, so exactly one id
            ' travels per request.
            Dim results() As Object = Me.Invoke("getDocumentFile", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDocumentFileAsync(ByVal token As String, ByVal id As String)
            Me.getDocumentFileAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDocumentFileAsync(ByVal token As String, ByVal id As String, ByVal userState As Object)
            If (Me.getDocumentFileOperationCompleted Is Nothing) Then
                Me.getDocumentFileOperationCompleted = AddressOf Me.OngetDocumentFileOperationCompleted
            End If
            ' One id per asynchronous call, so fetching several files takes several calls, each
            ' best tagged with its own userState.
            Me.InvokeAsync("getDocumentFile", New Object() {token, id}, Me.getDocumentFileOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentFileOperationCompleted(ByVal arg As Object)
            ' Delivers the getDocumentFile reply, error or cancellation to
            ' getDocumentFileCompleted subscribers.
            If (Not (Me.getDocumentFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentFileCompleted(Me, New getDocumentFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getDocumentFileFP(ByVal token As String, ByVal id As String, ByVal idUserExt As String, ByVal unsignP7M As Boolean) As <System.Xml.Serialization.XmlElementAttribute("getDocumentFileFPReturn")> fatelwV2Return
            ' Four parts are sent in declared order: token, id, idUserExt and unsignP7M. The
            ' Boolean is serialized as XML Schema boolean text, so a call with ("t", "42", "u",
            ' True) sends true as its last part.
            Dim results() As Object = Me.Invoke("getDocumentFileFP", New Object() {token, id, idUserExt, unsignP7M})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDocumentFileFPAsync(ByVal token As String, ByVal id As String, ByVal idUserExt As String, ByVal unsignP7M As Boolean)
            ' All four request values are forwarded, and userState defaults to Nothing.
            Me.getDocumentFileFPAsync(token, id, idUserExt, unsignP7M, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDocumentFileFPAsync(ByVal token As String, ByVal id As String, ByVal idUserExt As String, ByVal unsignP7M As Boolean, ByVal userState As Object)
            If (Me.getDocumentFileFPOperationCompleted Is Nothing) Then
                Me.getDocumentFileFPOperationCompleted = AddressOf Me.OngetDocumentFileFPOperationCompleted
            End If
            ' The array must keep the four values in the same order as the blocking
            ' getDocumentFileFP. Otherwise the server would read idUserExt and unsignP7M from the
            ' wrong parts.
            Me.InvokeAsync("getDocumentFileFP", New Object() {token, id, idUserExt, unsignP7M}, Me.getDocumentFileFPOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentFileFPOperationCompleted(ByVal arg As Object)
            ' getDocumentFileFPCompleted is raised with the four completion values when at least
            ' one handler is attached.
            If (Not (Me.getDocumentFileFPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentFileFPCompleted(Me, New getDocumentFileFPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getDocumentFileDF(ByVal token As String, ByVal id As String) As <System.Xml.Serialization.XmlElementAttribute("getDocumentFileDFReturn")> fatelwV2Return
            ' getDocumentFileDF sends just the token and one id.
            Dim results() As Object = Me.Invoke("getDocumentFileDF", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDocumentFileDFAsync(ByVal token As String, ByVal id As String)
            Me.getDocumentFileDFAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDocumentFileDFAsync(ByVal token As String, ByVal id As String, ByVal userState As Object)
            If (Me.getDocumentFileDFOperationCompleted Is Nothing) Then
                Me.getDocumentFileDFOperationCompleted = AddressOf Me.OngetDocumentFileDFOperationCompleted
            End If
            ' Same two-part request as the blocking getDocumentFileDF, queued without waiting for
            ' the reply.
            Me.InvokeAsync("getDocumentFileDF", New Object() {token, id}, Me.getDocumentFileDFOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentFileDFOperationCompleted(ByVal arg As Object)
            ' The event for getDocumentFileDF fires only when the backing field shows a
            ' subscriber.
            If (Not (Me.getDocumentFileDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentFileDFCompleted(Me, New getDocumentFileDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getDocumentFileLI(ByVal token As String, ByVal id As String) As <System.Xml.Serialization.XmlElementAttribute("getDocumentFileLIReturn")> fatelwV2Return
            ' getDocumentFileLI sends the token and a single id, and its reply is cast to
            ' fatelwV2Return.
            Dim results() As Object = Me.Invoke("getDocumentFileLI", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDocumentFileLIAsync(ByVal token As String, ByVal id As String)
            Me.getDocumentFileLIAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDocumentFileLIAsync(ByVal token As String, ByVal id As String, ByVal userState As Object)
            If (Me.getDocumentFileLIOperationCompleted Is Nothing) Then
                Me.getDocumentFileLIOperationCompleted = AddressOf Me.OngetDocumentFileLIOperationCompleted
            End If
            ' The reply to this request is delivered only through getDocumentFileLICompleted.
            Me.InvokeAsync("getDocumentFileLI", New Object() {token, id}, Me.getDocumentFileLIOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentFileLIOperationCompleted(ByVal arg As Object)
            ' No subscriber means this completion is ignored, including any fault it carries.
            If (Not (Me.getDocumentFileLICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentFileLICompleted(Me, New getDocumentFileLICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getDocumentFileNSO(ByVal token As String, ByVal id As String, ByVal idUserExt As String) As <System.Xml.Serialization.XmlElementAttribute("getDocumentFileNSOReturn")> fatelwV2Return
            ' getDocumentFileNSO sends three parts: token, id and idUserExt, in that order. Unlike
            ' getDocumentFileFP, it has no Boolean part.
            Dim results() As Object = Me.Invoke("getDocumentFileNSO", New Object() {token, id, idUserExt})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDocumentFileNSOAsync(ByVal token As String, ByVal id As String, ByVal idUserExt As String)
            ' This overload forwards the three request values with a Nothing state.
            Me.getDocumentFileNSOAsync(token, id, idUserExt, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDocumentFileNSOAsync(ByVal token As String, ByVal id As String, ByVal idUserExt As String, ByVal userState As Object)
            If (Me.getDocumentFileNSOOperationCompleted Is Nothing) Then
                Me.getDocumentFileNSOOperationCompleted = AddressOf Me.OngetDocumentFileNSOOperationCompleted
            End If
            ' The three-element array must mirror the blocking getDocumentFileNSO so the server
            ' sees the same request either way.
            Me.InvokeAsync("getDocumentFileNSO", New Object() {token, id, idUserExt}, Me.getDocumentFileNSOOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentFileNSOOperationCompleted(ByVal arg As Object)
            ' Raises getDocumentFileNSOCompleted when someone is listening, and otherwise drops
            ' the result.
            If (Not (Me.getDocumentFileNSOCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentFileNSOCompleted(Me, New getDocumentFileNSOCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getDocumentFileOPC(ByVal token As String, ByVal id As String) As <System.Xml.Serialization.XmlElementAttribute("getDocumentFileOPCReturn")> fatelwV2Return
            ' getDocumentFileOPC sends the token and one id, and the reply is read from the
            ' getDocumentFileOPCReturn element.
            Dim results() As Object = Me.Invoke("getDocumentFileOPC", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDocumentFileOPCAsync(ByVal token As String, ByVal id As String)
            ' Callers that do not track individual requests use this overload, which passes
            ' Nothing as the state.
            Me.getDocumentFileOPCAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDocumentFileOPCAsync(ByVal token As String, ByVal id As String, ByVal userState As Object)
            ' The delegate for getDocumentFileOPC is created once and then reused for every later
            ' call of this operation.
            If (Me.getDocumentFileOPCOperationCompleted Is Nothing) Then
                Me.getDocumentFileOPCOperationCompleted = AddressOf Me.OngetDocumentFileOPCOperationCompleted
            End If
            ' The request goes out on a background path. The reply reaches the caller through the
            ' callback stored in getDocumentFileOPCOperationCompleted.
            Me.InvokeAsync("getDocumentFileOPC", New Object() {token, id}, Me.getDocumentFileOPCOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
