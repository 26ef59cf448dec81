' Calls the operations of a remote SOAP document service through a client proxy, and gives each
' operation a blocking form and an event-based asynchronous form. A blocking method passes its
' operation name and an ordered argument array to the inherited Invoke. Invoke writes an
' RPC-encoded request, waits for the reply and returns the deserialized outputs, and element zero
' of those outputs is cast to fatelwV1Return. An async method instead calls InvokeAsync with a
' completion delegate that is created on first use and cached in a field for that operation. When
' the reply arrives, that delegate's handler wraps the InvokeCompletedEventArgs in an
' operation-specific event. The only state this code keeps is the cached delegates and the event
' backing fields; the endpoint and transport settings come from the inherited
' SoapHttpClientProtocol.
Option Strict Off
Option Explicit On

Imports System
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSValnotia1
    
    Partial Public Class fatelwV1Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Marks getDocuments as an RPC-style SOAP call with an empty SOAPAction. ResponseNamespace
        ''' is built from two concatenated pieces that join to the same value as RequestNamespace,
        ''' so request and reply share one namespace. The SoapElementAttribute on the return type
        ''' names the reply element that maps to the return value, so it must match the element the
        ''' service sends back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia" & _ 
            ".it")>  _
        Public Function getDocuments(ByVal token As String, ByVal id() As String) As <System.Xml.Serialization.SoapElementAttribute("getDocumentsReturn")> fatelwV1Return
            ' Invoke finds this method's SOAP metadata by the string passed to it, so the string
            ' must equal the function name. Array slots are bound to the declared parameters by
            ' position, which is why token comes before id here exactly as in the signature. A
            ' SOAP fault returned by the service surfaces as an exception thrown from this call.
            Dim results() As Object = Me.Invoke("getDocuments", New Object() {token, id})
            ' results holds the return value at index zero, followed by any out parameters. There
            ' are none here, so only element zero is read. CType is a plain reference conversion,
            ' so a Nothing value in that slot yields Nothing rather than an error.
            Return CType(results(0),fatelwV1Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDocumentsAsync(ByVal token As String, ByVal id() As String)
            ' Passing Nothing as userState means handlers cannot use the state to tell apart calls
            ' started through this overload. That matters when several getDocuments calls are in
            ' flight on one instance at the same time.
            Me.getDocumentsAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDocumentsAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            ' The completion delegate is created on the first async call and then reused by every
            ' later one on this instance, so every asynchronous getDocuments reply ends up in the
            ' same handler.
            If (Me.getDocumentsOperationCompleted Is Nothing) Then
                Me.getDocumentsOperationCompleted = AddressOf Me.OngetDocumentsOperationCompleted
            End If
            ' InvokeAsync returns at once, and the reply is delivered later to the cached
            ' delegate. userState is carried unchanged into the completion arguments. The
            ' operation name and argument order follow the same rules as in the blocking
            ' getDocuments.
            Me.InvokeAsync("getDocuments", New Object() {token, id}, Me.getDocumentsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an asynchronous getDocuments call ends, whether it succeeded, failed or was
        ''' cancelled. The outcome reaches subscribers through the event arguments rather than as a
        ''' thrown exception.
        ''' </summary>
        Private Sub OngetDocumentsOperationCompleted(ByVal arg As Object)
            ' getDocumentsCompletedEvent is the backing delegate field that Visual Basic creates
            ' for the getDocumentsCompleted event. When no handler is attached it is Nothing, and
            ' the reply is discarded, including any error.
            If (Not (Me.getDocumentsCompletedEvent) Is Nothing) Then
                ' The cast holds because the base protocol passes InvokeCompletedEventArgs to the
                ' callback it was given in InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is passed on as the raw object array, so reading element zero and
                ' casting it is left to getDocumentsCompletedEventArgs. Error, Cancelled and
                ' UserState are passed through exactly as received.
                RaiseEvent getDocumentsCompleted(Me, New getDocumentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getDocumentFile differs from getDocuments by taking a single id string instead of an
        ''' array. Like every operation in this class it sends the token first, and it returns the
        ''' same fatelwV1Return type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia" & _ 
            ".it")>  _
        Public Function getDocumentFile(ByVal token As String, ByVal id As String) As <System.Xml.Serialization.SoapElementAttribute("getDocumentFileReturn")> fatelwV1Return
            ' The two-element array must keep signature order, token then id, because the
            ' serializer binds each slot to the declared parameter at the same position.
            Dim results() As Object = Me.Invoke("getDocumentFile", New Object() {token, id})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDocumentFileAsync(ByVal token As String, ByVal id As String)
            ' Forwards to the overload that takes userState, with Nothing as the state, so both
            ' overloads reach the same InvokeAsync call.
            Me.getDocumentFileAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDocumentFileAsync(ByVal token As String, ByVal id As String, ByVal userState As Object)
            ' Uses the same lazy caching as getDocuments: this field keeps one delegate for
            ' getDocumentFile, and every later async call reuses it.
            If (Me.getDocumentFileOperationCompleted Is Nothing) Then
                Me.getDocumentFileOperationCompleted = AddressOf Me.OngetDocumentFileOperationCompleted
            End If
            Me.InvokeAsync("getDocumentFile", New Object() {token, id}, Me.getDocumentFileOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentFileOperationCompleted(ByVal arg As Object)
            ' If nothing is subscribed to getDocumentFileCompleted, the handler does nothing and
            ' the reply is lost.
            If (Not (Me.getDocumentFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentFileCompleted(Me, New getDocumentFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getNotificationFile sends three strings in the order token, id and file. All three are
        ''' passed through as given, and this proxy does not check for empty or Nothing values
        ''' before building the request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia" & _ 
            ".it")>  _
        Public Function getNotificationFile(ByVal token As String, ByVal id As String, ByVal file As String) As <System.Xml.Serialization.SoapElementAttribute("getNotificationFileReturn")> fatelwV1Return
            ' Adding or reordering parameters here needs the same change in the function
            ' signature, because the serializer reads the parameter list from the method that
            ' carries this name.
            Dim results() As Object = Me.Invoke("getNotificationFile", New Object() {token, id, file})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getNotificationFileAsync(ByVal token As String, ByVal id As String, ByVal file As String)
            ' Supplies Nothing as userState and keeps the three strings in their original order.
            Me.getNotificationFileAsync(token, id, file, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getNotificationFileAsync(ByVal token As String, ByVal id As String, ByVal file As String, ByVal userState As Object)
            If (Me.getNotificationFileOperationCompleted Is Nothing) Then
                Me.getNotificationFileOperationCompleted = AddressOf Me.OngetNotificationFileOperationCompleted
            End If
            ' All three arguments reach InvokeAsync in the same order as in the blocking call,
            ' because both forms are serialized from the same method metadata.
            Me.InvokeAsync("getNotificationFile", New Object() {token, id, file}, Me.getNotificationFileOperationCompleted, userState)
        End Sub
        
        Private Sub OngetNotificationFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.getNotificationFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getNotificationFileCompleted(Me, New getNotificationFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getDocumentFiles has the same token-and-single-id signature as getDocumentFile. Only the
        ''' operation name and the return element name differ, and those two strings are what select
        ''' the remote operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia" & _ 
            ".it")>  _
        Public Function getDocumentFiles(ByVal token As String, ByVal id As String) As <System.Xml.Serialization.SoapElementAttribute("getDocumentFilesReturn")> fatelwV1Return
            ' Any change to the name string here must follow a rename of the function, because
            ' Invoke looks the method up by this exact text.
            Dim results() As Object = Me.Invoke("getDocumentFiles", New Object() {token, id})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDocumentFilesAsync(ByVal token As String, ByVal id As String)
            Me.getDocumentFilesAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDocumentFilesAsync(ByVal token As String, ByVal id As String, ByVal userState As Object)
            If (Me.getDocumentFilesOperationCompleted Is Nothing) Then
                Me.getDocumentFilesOperationCompleted = AddressOf Me.OngetDocumentFilesOperationCompleted
            End If
            ' The operation name, the cached delegate and the handler must stay paired per
            ' operation. Giving this call another operation's delegate would raise that
            ' operation's event with getDocumentFiles results.
            Me.InvokeAsync("getDocumentFiles", New Object() {token, id}, Me.getDocumentFilesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentFilesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDocumentFilesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentFilesCompleted(Me, New getDocumentFilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getDocumentFilesAttach again takes only the token and one id string. It is a separate
        ''' remote operation with its own return element, getDocumentFilesAttachReturn.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia" & _ 
            ".it")>  _
        Public Function getDocumentFilesAttach(ByVal token As String, ByVal id As String) As <System.Xml.Serialization.SoapElementAttribute("getDocumentFilesAttachReturn")> fatelwV1Return
            ' The argument array mirrors the signature, with no extra parameters added by this
            ' proxy.
            Dim results() As Object = Me.Invoke("getDocumentFilesAttach", New Object() {token, id})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDocumentFilesAttachAsync(ByVal token As String, ByVal id As String)
            Me.getDocumentFilesAttachAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDocumentFilesAttachAsync(ByVal token As String, ByVal id As String, ByVal userState As Object)
            ' Gives getDocumentFilesAttach its own cached delegate, independent of the delegates
            ' of the other operations.
            If (Me.getDocumentFilesAttachOperationCompleted Is Nothing) Then
                Me.getDocumentFilesAttachOperationCompleted = AddressOf Me.OngetDocumentFilesAttachOperationCompleted
            End If
            Me.InvokeAsync("getDocumentFilesAttach", New Object() {token, id}, Me.getDocumentFilesAttachOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentFilesAttachOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDocumentFilesAttachCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises getDocumentFilesAttachCompleted on the instance that started the call,
                ' passing Me as the sender.
                RaiseEvent getDocumentFilesAttachCompleted(Me, New getDocumentFilesAttachCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getDocumentsFiles takes an array of ids plus the Boolean unsignP7M. The Boolean is
        ''' serialized in the third slot after the token and the id array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia" & _ 
            ".it")>  _
        Public Function getDocumentsFiles(ByVal token As String, ByVal ids() As String, ByVal unsignP7M As Boolean) As <System.Xml.Serialization.SoapElementAttribute("getDocumentsFilesReturn")> fatelwV1Return
            ' The Boolean is boxed into the object array with the strings, and the slot order
            ' token, ids, unsignP7M must match the signature for correct binding.
            Dim results() As Object = Me.Invoke("getDocumentsFiles", New Object() {token, ids, unsignP7M})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDocumentsFilesAsync(ByVal token As String, ByVal ids() As String, ByVal unsignP7M As Boolean)
            ' Forwards the flag unchanged, so a False given here is sent as False rather than left
            ' out.
            Me.getDocumentsFilesAsync(token, ids, unsignP7M, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDocumentsFilesAsync(ByVal token As String, ByVal ids() As String, ByVal unsignP7M As Boolean, ByVal userState As Object)
            If (Me.getDocumentsFilesOperationCompleted Is Nothing) Then
                Me.getDocumentsFilesOperationCompleted = AddressOf Me.OngetDocumentsFilesOperationCompleted
            End If
            Me.InvokeAsync("getDocumentsFiles", New Object() {token, ids, unsignP7M}, Me.getDocumentsFilesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentsFilesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDocumentsFilesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentsFilesCompleted(Me, New getDocumentsFilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getDocumentsFilesFP has exactly the same parameters as getDocumentsFiles. The operation
        ''' name and the return element name are what tell the two apart in the request and the
        ''' reply.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia" & _ 
            ".it")>  _
        Public Function getDocumentsFilesFP(ByVal token As String, ByVal ids() As String, ByVal unsignP7M As Boolean) As <System.Xml.Serialization.SoapElementAttribute("getDocumentsFilesFPReturn")> fatelwV1Return
            ' Only the string getDocumentsFilesFP separates this request from getDocumentsFiles,
            ' so copying the line without changing the name would call the other operation.
            Dim results() As Object = Me.Invoke("getDocumentsFilesFP", New Object() {token, ids, unsignP7M})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDocumentsFilesFPAsync(ByVal token As String, ByVal ids() As String, ByVal unsignP7M As Boolean)
            Me.getDocumentsFilesFPAsync(token, ids, unsignP7M, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDocumentsFilesFPAsync(ByVal token As String, ByVal ids() As String, ByVal unsignP7M As Boolean, ByVal userState As Object)
            If (Me.getDocumentsFilesFPOperationCompleted Is Nothing) Then
                Me.getDocumentsFilesFPOperationCompleted = AddressOf Me.OngetDocumentsFilesFPOperationCompleted
            End If
            ' Uses its own cached delegate, so a reply to this call raises
            ' getDocumentsFilesFPCompleted and never getDocumentsFilesCompleted.
            Me.InvokeAsync("getDocumentsFilesFP", New Object() {token, ids, unsignP7M}, Me.getDocumentsFilesFPOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentsFilesFPOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDocumentsFilesFPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentsFilesFPCompleted(Me, New getDocumentsFilesFPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getDocumentsList takes seven strings. dateFrom and dateTo are plain strings, not dates,
        ''' so the caller must format them as the service expects, because this proxy does no
        ''' conversion or validation of any of the filters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia" & _ 
            ".it")>  _
        Public Function getDocumentsList(ByVal token As String, ByVal dateFrom As String, ByVal dateTo As String, ByVal idPaese As String, ByVal idCodice As String, ByVal codiceFiscale As String, ByVal stato As String) As <System.Xml.Serialization.SoapElementAttribute("getDocumentsListReturn")> fatelwV1Return
            ' The seven filters go into the array in signature order. Swapping two strings, such
            ' as dateFrom and dateTo, would still compile and serialize, but each value would
            ' travel under the other's parameter name.
            Dim results() As Object = Me.Invoke("getDocumentsList", New Object() {token, dateFrom, dateTo, idPaese, idCodice, codiceFiscale, stato})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDocumentsListAsync(ByVal token As String, ByVal dateFrom As String, ByVal dateTo As String, ByVal idPaese As String, ByVal idCodice As String, ByVal codiceFiscale As String, ByVal stato As String)
            ' Forwards all seven filters unchanged and adds Nothing as userState.
            Me.getDocumentsListAsync(token, dateFrom, dateTo, idPaese, idCodice, codiceFiscale, stato, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDocumentsListAsync(ByVal token As String, ByVal dateFrom As String, ByVal dateTo As String, ByVal idPaese As String, ByVal idCodice As String, ByVal codiceFiscale As String, ByVal stato As String, ByVal userState As Object)
            If (Me.getDocumentsListOperationCompleted Is Nothing) Then
                Me.getDocumentsListOperationCompleted = AddressOf Me.OngetDocumentsListOperationCompleted
            End If
            ' The argument array here must be kept identical to the one in the blocking
            ' getDocumentsList whenever a filter is added or removed.
            Me.InvokeAsync("getDocumentsList", New Object() {token, dateFrom, dateTo, idPaese, idCodice, codiceFiscale, stato}, Me.getDocumentsListOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentsListOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDocumentsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentsListCompleted(Me, New getDocumentsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' valDocument, signDocument, signAndConfirmDocument, confDocument and setCompleted share
        ''' one shape: a token plus an id array. On the wire, only the operation name and the return
        ''' element name distinguish them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia" & _ 
            ".it")>  _
        Public Function valDocument(ByVal token As String, ByVal id() As String) As <System.Xml.Serialization.SoapElementAttribute("valDocumentReturn")> fatelwV1Return
            ' The whole id array goes out in one request, so one fatelwV1Return covers every id
            ' passed.
            Dim results() As Object = Me.Invoke("valDocument", New Object() {token, id})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub valDocumentAsync(ByVal token As String, ByVal id() As String)
            Me.valDocumentAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub valDocumentAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.valDocumentOperationCompleted Is Nothing) Then
                Me.valDocumentOperationCompleted = AddressOf Me.OnvalDocumentOperationCompleted
            End If
            ' Starts the asynchronous valDocument request. Its reply arrives through
            ' OnvalDocumentOperationCompleted and the valDocumentCompleted event.
            Me.InvokeAsync("valDocument", New Object() {token, id}, Me.valDocumentOperationCompleted, userState)
        End Sub
        
        Private Sub OnvalDocumentOperationCompleted(ByVal arg As Object)
            If (Not (Me.valDocumentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent valDocumentCompleted(Me, New valDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' signDocument has the same parameters as valDocument. Keep the name string, the return
        ''' element name and the function name in step when editing.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia" & _ 
            ".it")>  _
        Public Function signDocument(ByVal token As String, ByVal id() As String) As <System.Xml.Serialization.SoapElementAttribute("signDocumentReturn")> fatelwV1Return
            ' The token slot comes first here as in every operation of this class, and the id
            ' array follows it.
            Dim results() As Object = Me.Invoke("signDocument", New Object() {token, id})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub signDocumentAsync(ByVal token As String, ByVal id() As String)
            Me.signDocumentAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub signDocumentAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.signDocumentOperationCompleted Is Nothing) Then
                Me.signDocumentOperationCompleted = AddressOf Me.OnsignDocumentOperationCompleted
            End If
            ' Each call to this overload starts a separate request. Starting several in parallel
            ' gives one signDocumentCompleted event per request, told apart only by their
            ' userState.
            Me.InvokeAsync("signDocument", New Object() {token, id}, Me.signDocumentOperationCompleted, userState)
        End Sub
        
        Private Sub OnsignDocumentOperationCompleted(ByVal arg As Object)
            If (Not (Me.signDocumentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent signDocumentCompleted(Me, New signDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' signDocumentService adds a signService string in the third position, after the token and
        ''' the id array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia" & _ 
            ".it")>  _
        Public Function signDocumentService(ByVal token As String, ByVal id() As String, ByVal signService As String) As <System.Xml.Serialization.SoapElementAttribute("signDocumentServiceReturn")> fatelwV1Return
            ' signService is placed last, matching its position in the signature.
            Dim results() As Object = Me.Invoke("signDocumentService", New Object() {token, id, signService})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub signDocumentServiceAsync(ByVal token As String, ByVal id() As String, ByVal signService As String)
            ' Keeps signService in third place and appends Nothing as userState.
            Me.signDocumentServiceAsync(token, id, signService, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub signDocumentServiceAsync(ByVal token As String, ByVal id() As String, ByVal signService As String, ByVal userState As Object)
            If (Me.signDocumentServiceOperationCompleted Is Nothing) Then
                Me.signDocumentServiceOperationCompleted = AddressOf Me.OnsignDocumentServiceOperationCompleted
            End If
            Me.InvokeAsync("signDocumentService", New Object() {token, id, signService}, Me.signDocumentServiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnsignDocumentServiceOperationCompleted(ByVal arg As Object)
            If (Not (Me.signDocumentServiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent signDocumentServiceCompleted(Me, New signDocumentServiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' signAndConfirmDocument takes the token and id array only. Its counterpart
        ''' signAndConfirmDocumentService below adds the signService string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia" & _ 
            ".it")>  _
        Public Function signAndConfirmDocument(ByVal token As String, ByVal id() As String) As <System.Xml.Serialization.SoapElementAttribute("signAndConfirmDocumentReturn")> fatelwV1Return
            ' Sends the token and ids under the operation name signAndConfirmDocument, which is
            ' how the service tells this request apart from signDocument.
            Dim results() As Object = Me.Invoke("signAndConfirmDocument", New Object() {token, id})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub signAndConfirmDocumentAsync(ByVal token As String, ByVal id() As String)
            Me.signAndConfirmDocumentAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub signAndConfirmDocumentAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.signAndConfirmDocumentOperationCompleted Is Nothing) Then
                Me.signAndConfirmDocumentOperationCompleted = AddressOf Me.OnsignAndConfirmDocumentOperationCompleted
            End If
            Me.InvokeAsync("signAndConfirmDocument", New Object() {token, id}, Me.signAndConfirmDocumentOperationCompleted, userState)
        End Sub
        
        Private Sub OnsignAndConfirmDocumentOperationCompleted(ByVal arg As Object)
            If (Not (Me.signAndConfirmDocumentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent signAndConfirmDocumentCompleted(Me, New signAndConfirmDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' signAndConfirmDocumentService has the same three-part signature as signDocumentService:
        ''' token, id array and signService.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia" & _ 
            ".it")>  _
        Public Function signAndConfirmDocumentService(ByVal token As String, ByVal id() As String, ByVal signService As String) As <System.Xml.Serialization.SoapElementAttribute("signAndConfirmDocumentServiceReturn")> fatelwV1Return
            ' The three arguments follow the signature order, so signService must stay in the
            ' third slot.
            Dim results() As Object = Me.Invoke("signAndConfirmDocumentService", New Object() {token, id, signService})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub signAndConfirmDocumentServiceAsync(ByVal token As String, ByVal id() As String, ByVal signService As String)
            Me.signAndConfirmDocumentServiceAsync(token, id, signService, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub signAndConfirmDocumentServiceAsync(ByVal token As String, ByVal id() As String, ByVal signService As String, ByVal userState As Object)
            If (Me.signAndConfirmDocumentServiceOperationCompleted Is Nothing) Then
                Me.signAndConfirmDocumentServiceOperationCompleted = AddressOf Me.OnsignAndConfirmDocumentServiceOperationCompleted
            End If
            ' Uses the delegate cached for signAndConfirmDocumentService, which is separate from
            ' the delegate of signAndConfirmDocument.
            Me.InvokeAsync("signAndConfirmDocumentService", New Object() {token, id, signService}, Me.signAndConfirmDocumentServiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnsignAndConfirmDocumentServiceOperationCompleted(ByVal arg As Object)
            If (Not (Me.signAndConfirmDocumentServiceCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent signAndConfirmDocumentServiceCompleted(Me, New signAndConfirmDocumentServiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' confDocument takes a token and an id array, the same shape as valDocument and
        ''' signDocument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia" & _ 
            ".it")>  _
        Public Function confDocument(ByVal token As String, ByVal id() As String) As <System.Xml.Serialization.SoapElementAttribute("confDocumentReturn")> fatelwV1Return
            ' Sends the token and id array under the operation name confDocument.
            Dim results() As Object = Me.Invoke("confDocument", New Object() {token, id})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub confDocumentAsync(ByVal token As String, ByVal id() As String)
            Me.confDocumentAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub confDocumentAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.confDocumentOperationCompleted Is Nothing) Then
                Me.confDocumentOperationCompleted = AddressOf Me.OnconfDocumentOperationCompleted
            End If
            Me.InvokeAsync("confDocument", New Object() {token, id}, Me.confDocumentOperationCompleted, userState)
        End Sub
        
        Private Sub OnconfDocumentOperationCompleted(ByVal arg As Object)
            If (Not (Me.confDocumentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent confDocumentCompleted(Me, New confDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' setCompleted also takes a token and an id array. Because the async pattern appends
        ''' Completed to each operation name, its event comes out as setCompletedCompleted.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia" & _ 
            ".it")>  _
        Public Function setCompleted(ByVal token As String, ByVal id() As String) As <System.Xml.Serialization.SoapElementAttribute("setCompletedReturn")> fatelwV1Return
            ' Like every other blocking call here, this waits for the reply before returning.
            Dim results() As Object = Me.Invoke("setCompleted", New Object() {token, id})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub setCompletedAsync(ByVal token As String, ByVal id() As String)
            Me.setCompletedAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub setCompletedAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.setCompletedOperationCompleted Is Nothing) Then
                Me.setCompletedOperationCompleted = AddressOf Me.OnsetCompletedOperationCompleted
            End If
            Me.InvokeAsync("setCompleted", New Object() {token, id}, Me.setCompletedOperationCompleted, userState)
        End Sub
        
        Private Sub OnsetCompletedOperationCompleted(ByVal arg As Object)
            ' setCompletedCompletedEvent is the backing field of the setCompletedCompleted event,
            ' named by the same rule as every other event in this class.
            If (Not (Me.setCompletedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent setCompletedCompleted(Me, New setCompletedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sendDocument uploads content. Each of the four byte-array parameters carries a
        ''' base64Binary element attribute, so each array is written into the request as base64
        ''' text, and isLast is the final Boolean. The attributes sit only on this blocking
        ''' signature, yet the async overloads get the same encoding because InvokeAsync looks up
        ''' this method's metadata by name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia" & _ 
            ".it")>  _
        Public Function sendDocument(ByVal token As String, ByVal fileName As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal file() As Byte, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal hashFile() As Byte, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal descriptor() As Byte, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal hashDescriptor() As Byte, ByVal isLast As Boolean) As <System.Xml.Serialization.SoapElementAttribute("sendDocumentReturn")> fatelwV1Return
            ' The seven slots follow signature order: token, fileName, the four byte arrays, then
            ' isLast. A byte array of n bytes becomes 4 × ceil(n/3) base64 characters, so a
            ' 3,000-byte file adds 4,000 characters to the request.
            Dim results() As Object = Me.Invoke("sendDocument", New Object() {token, fileName, file, hashFile, descriptor, hashDescriptor, isLast})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub sendDocumentAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal descriptor() As Byte, ByVal hashDescriptor() As Byte, ByVal isLast As Boolean)
            ' Forwards all seven arguments, byte arrays included, and adds Nothing as userState.
            Me.sendDocumentAsync(token, fileName, file, hashFile, descriptor, hashDescriptor, isLast, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub sendDocumentAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal descriptor() As Byte, ByVal hashDescriptor() As Byte, ByVal isLast As Boolean, ByVal userState As Object)
            If (Me.sendDocumentOperationCompleted Is Nothing) Then
                Me.sendDocumentOperationCompleted = AddressOf Me.OnsendDocumentOperationCompleted
            End If
            ' The byte arrays reach InvokeAsync without the SoapElementAttribute markings of the
            ' async signature. They are still sent as base64 because serialization follows the
            ' metadata of the blocking sendDocument.
            Me.InvokeAsync("sendDocument", New Object() {token, fileName, file, hashFile, descriptor, hashDescriptor, isLast}, Me.sendDocumentOperationCompleted, userState)
        End Sub
        
        Private Sub OnsendDocumentOperationCompleted(ByVal arg As Object)
            If (Not (Me.sendDocumentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sendDocumentCompleted(Me, New sendDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sendDocumentsAsync is the name of a remote operation. Despite the suffix, this function
        ''' is a blocking call like the others, and its event-based wrapper therefore has the
        ''' doubled name sendDocumentsAsyncAsync. It takes two base64-encoded byte arrays instead of
        ''' the four used by sendDocument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia" & _ 
            ".it")>  _
        Public Function sendDocumentsAsync(ByVal token As String, ByVal fileName As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal file() As Byte, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal hashFile() As Byte, ByVal isLast As Boolean) As <System.Xml.Serialization.SoapElementAttribute("sendDocumentsAsyncReturn")> fatelwV1Return
            ' Five slots in signature order: token, fileName, file, hashFile, isLast.
            Dim results() As Object = Me.Invoke("sendDocumentsAsync", New Object() {token, fileName, file, hashFile, isLast})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub sendDocumentsAsyncAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal isLast As Boolean)
            ' The doubled suffix marks the event-based form of the remote sendDocumentsAsync
            ' operation. This overload forwards with Nothing as userState.
            Me.sendDocumentsAsyncAsync(token, fileName, file, hashFile, isLast, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub sendDocumentsAsyncAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal isLast As Boolean, ByVal userState As Object)
            If (Me.sendDocumentsAsyncOperationCompleted Is Nothing) Then
                Me.sendDocumentsAsyncOperationCompleted = AddressOf Me.OnsendDocumentsAsyncOperationCompleted
            End If
            ' The string sendDocumentsAsync names the remote operation, not this method. It must
            ' equal the name of the blocking function so that InvokeAsync can find the metadata.
            Me.InvokeAsync("sendDocumentsAsync", New Object() {token, fileName, file, hashFile, isLast}, Me.sendDocumentsAsyncOperationCompleted, userState)
        End Sub
        
        Private Sub OnsendDocumentsAsyncOperationCompleted(ByVal arg As Object)
            ' sendDocumentsAsyncCompletedEvent backs the sendDocumentsAsyncCompleted event, which
            ' reports the operation named sendDocumentsAsync, not sendDocuments.
            If (Not (Me.sendDocumentsAsyncCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sendDocumentsAsyncCompleted(Me, New sendDocumentsAsyncCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' sendDocuments has the same five parameters and base64 encoding as sendDocumentsAsync. It
        ''' differs only in the operation name and the return element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia" & _ 
            ".it")>  _
        Public Function sendDocuments(ByVal token As String, ByVal fileName As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal file() As Byte, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal hashFile() As Byte, ByVal isLast As Boolean) As <System.Xml.Serialization.SoapElementAttribute("sendDocumentsReturn")> fatelwV1Return
            ' Sends the request under the operation name sendDocuments, with the argument array
            ' built in the same order as for sendDocumentsAsync.
            Dim results() As Object = Me.Invoke("sendDocuments", New Object() {token, fileName, file, hashFile, isLast})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub sendDocumentsAsync1(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal isLast As Boolean)
            ' This wrapper for sendDocuments has the suffix 1 because the name sendDocumentsAsync
            ' already belongs to the blocking method above. It forwards the five arguments and
            ' passes Nothing as userState.
            Me.sendDocumentsAsync1(token, fileName, file, hashFile, isLast, Nothing)
        End Sub
        
    End Class
    
End Namespace
