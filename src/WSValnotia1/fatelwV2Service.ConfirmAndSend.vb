' Client-side proxy operations for a SOAP RPC service in the urn:ws.fatelw.valnotia.it namespace,
' covering three kinds of call: confirming documents by a list of ids, uploading byte files with
' their hashes and optional descriptors, and fetching listings and files. Each operation has a
' blocking function that calls Invoke and casts the first result to fatelwV2Return, plus two Async
' subs that pass the same argument array to InvokeAsync. On the async path, a per-operation
' delegate field is filled on first use with the matching private On...Completed sub. That sub
' repackages the InvokeCompletedEventArgs into a typed args object and raises the operation's
' Completed event. The operation name string ties the three pieces together, because Invoke and
' InvokeAsync look up the serialization metadata on the function of that name.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSValnotia1
    
    Partial Public Class fatelwV2Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Completion callback given to InvokeAsync for the confDocument operation; it receives the
        ''' outcome as a plain Object and turns it into confDocumentCompletedEventArgs for
        ''' subscribers.
        ''' </summary>
        Private Sub OnconfDocumentOperationCompleted(ByVal arg As Object)
            ' confDocumentCompletedEvent is the hidden delegate field VB keeps for the
            ' confDocumentCompleted event; it is Nothing while no handler is attached, and then
            ' the outcome, including any error, is dropped without allocating an args object.
            If (Not (Me.confDocumentCompletedEvent) Is Nothing) Then
                ' InvokeAsync hands its callback an InvokeCompletedEventArgs, so this cast holds
                ' for callbacks it delivers; any other caller passing a different object would get
                ' an InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four fields pass through unchanged: Results holds the deserialized return
                ' values, Error the exception from a failed or faulted call, Cancelled whether
                ' CancelAsync stopped it, UserState the caller's token; handlers should check
                ' Error and Cancelled before reading the result.
                RaiseEvent confDocumentCompleted(Me, New confDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The empty first argument sends an empty SOAPAction header; RPC style with Literal use
        ''' wraps the parameters in an element named after the method in the urn namespace and
        ''' serializes them by XmlSerializer rules without SOAP encoding attributes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function confDocumentDF(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("confDocumentDFReturn")> fatelwV2Return
            ' Invoke blocks until the response arrives or the proxy's Timeout expires; values are
            ' matched to this function's parameters by position, so the array must list token
            ' before id, and each id string is written as an unqualified item element.
            Dim results() As Object = Me.Invoke("confDocumentDF", New Object() {token, id})
            ' results(0) holds the deserialized confDocumentDFReturn element; if it came back as
            ' Nothing the function returns Nothing, while a SOAP fault is thrown as an exception
            ' from Invoke and never reaches this line.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        ''' <summary>
        ''' With Nothing as userState, the completed event cannot tell this call apart from other
        ''' pending confDocumentDF calls on the same proxy, and CancelAsync cannot single it out.
        ''' </summary>
        Public Overloads Sub confDocumentDFAsync(ByVal token As String, ByVal id() As String)
            Me.confDocumentDFAsync(token, id, Nothing)
        End Sub
        
        Public Overloads Sub confDocumentDFAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            ' The delegate is created on first use and then reused, so every async confDocumentDF
            ' call on this instance shares one callback object rather than allocating a new one
            ' per call.
            If (Me.confDocumentDFOperationCompleted Is Nothing) Then
                Me.confDocumentDFOperationCompleted = AddressOf Me.OnconfDocumentDFOperationCompleted
            End If
            ' InvokeAsync returns at once and reads its metadata from the confDocumentDF function
            ' found by name, so renaming that function breaks this call at run time rather than at
            ' compile time; completion is posted through the synchronization context captured
            ' here, so a UI thread receives the event itself.
            Me.InvokeAsync("confDocumentDF", New Object() {token, id}, Me.confDocumentDFOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an async confDocumentDF call ends, whether it succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub OnconfDocumentDFOperationCompleted(ByVal arg As Object)
            ' With no subscriber attached, the result is not surfaced anywhere, including any
            ' error.
            If (Not (Me.confDocumentDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args expose the same result the blocking confDocumentDF would have
                ' returned, alongside the error, cancel flag and caller token.
                RaiseEvent confDocumentDFCompleted(Me, New confDocumentDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding as confDocumentDF; only the operation name and the confDocumentLIReturn
        ''' element differ, so both share one request shape of a token plus a list of ids.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function confDocumentLI(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("confDocumentLIReturn")> fatelwV2Return
            ' The name string must match this function exactly, since Invoke uses it to find the
            ' attributes that drive serialization; argument order is token, then id.
            Dim results() As Object = Me.Invoke("confDocumentLI", New Object() {token, id})
            ' A response whose return element deserializes to Nothing yields Nothing here rather
            ' than an exception.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        ''' <summary>
        ''' Convenience form for callers that do not need to correlate or cancel individual calls.
        ''' </summary>
        Public Overloads Sub confDocumentLIAsync(ByVal token As String, ByVal id() As String)
            Me.confDocumentLIAsync(token, id, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState object is returned in confDocumentLICompletedEventArgs and also identifies
        ''' this call to CancelAsync; distinct objects per pending call keep their completions
        ''' distinguishable.
        ''' </summary>
        Public Overloads Sub confDocumentLIAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            ' The delegate is built once per proxy instance and then reused for later calls.
            If (Me.confDocumentLIOperationCompleted Is Nothing) Then
                Me.confDocumentLIOperationCompleted = AddressOf Me.OnconfDocumentLIOperationCompleted
            End If
            ' Sends the same argument array the blocking confDocumentLI would, so both paths
            ' produce identical requests.
            Me.InvokeAsync("confDocumentLI", New Object() {token, id}, Me.confDocumentLIOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for confDocumentLI, invoked through the context captured when the
        ''' call started.
        ''' </summary>
        Private Sub OnconfDocumentLIOperationCompleted(ByVal arg As Object)
            ' Skipping the raise when nobody listens avoids creating
            ' confDocumentLICompletedEventArgs for nothing.
            If (Not (Me.confDocumentLICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are copied as they arrive; this sub does not rethrow an
                ' error, so a failed async call surfaces only through the event.
                RaiseEvent confDocumentLICompleted(Me, New confDocumentLICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Another confirm-by-ids operation with the same parameters; the response element is
        ''' confDocumentPSNDReturn.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function confDocumentPSND(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("confDocumentPSNDReturn")> fatelwV2Return
            ' The id array may hold any number of entries; for example {"a", "b"} is sent as two
            ' item elements in the id wrapper, in array order.
            Dim results() As Object = Me.Invoke("confDocumentPSND", New Object() {token, id})
            ' fatelwV2Return is the common return type for every operation here, so callers read
            ' all outcomes through the same class.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        ''' <summary>
        ''' Delegates to the three-argument overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub confDocumentPSNDAsync(ByVal token As String, ByVal id() As String)
            Me.confDocumentPSNDAsync(token, id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request without blocking; the result arrives only through
        ''' confDocumentPSNDCompleted.
        ''' </summary>
        Public Overloads Sub confDocumentPSNDAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            ' The callback field is filled with OnconfDocumentPSNDOperationCompleted on first use.
            If (Me.confDocumentPSNDOperationCompleted Is Nothing) Then
                Me.confDocumentPSNDOperationCompleted = AddressOf Me.OnconfDocumentPSNDOperationCompleted
            End If
            ' The operation name and argument order must match confDocumentPSND, whose metadata
            ' InvokeAsync reuses.
            Me.InvokeAsync("confDocumentPSND", New Object() {token, id}, Me.confDocumentPSNDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the raw completion state into the typed confDocumentPSND event.
        ''' </summary>
        Private Sub OnconfDocumentPSNDOperationCompleted(ByVal arg As Object)
            If (Not (Me.confDocumentPSNDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers run on the thread whose synchronization context was captured at
                ' InvokeAsync, not on a network thread, when such a context exists.
                RaiseEvent confDocumentPSNDCompleted(Me, New confDocumentPSNDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Last of the confirm operations; its request and response have the same shape as the
        ''' others, with a confDocumentOPCReturn element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function confDocumentOPC(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("confDocumentOPCReturn")> fatelwV2Return
            ' Token and id travel as they are given; the proxy does not validate them before
            ' sending.
            Dim results() As Object = Me.Invoke("confDocumentOPC", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        ''' <summary>
        ''' Passes Nothing for userState, so such calls cannot be cancelled one by one.
        ''' </summary>
        Public Overloads Sub confDocumentOPCAsync(ByVal token As String, ByVal id() As String)
            Me.confDocumentOPCAsync(token, id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of confDocumentOPC; the outcome arrives only through
        ''' confDocumentOPCCompleted, so subscribe before calling.
        ''' </summary>
        Public Overloads Sub confDocumentOPCAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.confDocumentOPCOperationCompleted Is Nothing) Then
                Me.confDocumentOPCOperationCompleted = AddressOf Me.OnconfDocumentOPCOperationCompleted
            End If
            ' InvokeAsync reuses the confDocumentOPC function's attributes by name, so the two
            ' must stay in step.
            Me.InvokeAsync("confDocumentOPC", New Object() {token, id}, Me.confDocumentOPCOperationCompleted, userState)
        End Sub
        
        Private Sub OnconfDocumentOPCOperationCompleted(ByVal arg As Object)
            ' Nothing here means no handler, and the completion is discarded.
            If (Not (Me.confDocumentOPCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the same fatelwV2Return as the blocking call, plus the
                ' error, cancel flag and token.
                RaiseEvent confDocumentOPCCompleted(Me, New confDocumentOPCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' file and hashFile are marked base64Binary, so each byte array is sent as base64 text;
        ''' that grows the payload by four characters per three bytes, so a 300000-byte file becomes
        ''' 400000 characters before the envelope is added.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function sendCorrispettivi(ByVal token As String, ByVal fileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal [file]() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal hashFile() As Byte, ByVal isLast As Boolean) As <System.Xml.Serialization.XmlElementAttribute("sendCorrispettiviReturn")> fatelwV2Return
            ' fileName, file, hashFile and isLast are passed through unchanged; the proxy neither
            ' computes hashFile nor checks it against file, so the caller must supply the value
            ' the service expects.
            Dim results() As Object = Me.Invoke("sendCorrispettivi", New Object() {token, fileName, [file], hashFile, isLast})
            ' The whole file has been serialized into a single request by the time this returns;
            ' nothing here splits or streams it.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        ''' <summary>
        ''' Five-argument form without userState, forwarding to the full overload.
        ''' </summary>
        Public Overloads Sub sendCorrispettiviAsync(ByVal token As String, ByVal fileName As String, ByVal [file]() As Byte, ByVal hashFile() As Byte, ByVal isLast As Boolean)
            Me.sendCorrispettiviAsync(token, fileName, [file], hashFile, isLast, Nothing)
        End Sub
        
        ''' <summary>
        ''' The byte arrays are held by the argument array until the request completes, so changing
        ''' them after this call returns may affect what is sent.
        ''' </summary>
        Public Overloads Sub sendCorrispettiviAsync(ByVal token As String, ByVal fileName As String, ByVal [file]() As Byte, ByVal hashFile() As Byte, ByVal isLast As Boolean, ByVal userState As Object)
            ' The callback delegate is set once per proxy instance.
            If (Me.sendCorrispettiviOperationCompleted Is Nothing) Then
                Me.sendCorrispettiviOperationCompleted = AddressOf Me.OnsendCorrispettiviOperationCompleted
            End If
            ' Argument order matches sendCorrispettivi exactly; swapping file and hashFile would
            ' still compile but would send the wrong bytes.
            Me.InvokeAsync("sendCorrispettivi", New Object() {token, fileName, [file], hashFile, isLast}, Me.sendCorrispettiviOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises sendCorrispettiviCompleted when an upload ends, whether it succeeded, failed or
        ''' was cancelled.
        ''' </summary>
        Private Sub OnsendCorrispettiviOperationCompleted(ByVal arg As Object)
            ' With no handler attached, a failed upload goes unreported.
            If (Not (Me.sendCorrispettiviCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers should check Error before reading the result, because a failed upload
                ' still reaches this line.
                RaiseEvent sendCorrispettiviCompleted(Me, New sendCorrispettiviCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like sendCorrispettivi but with a second base64 pair, descriptor and hashDescriptor, so
        ''' one request carries two payloads and two hashes along with fileName and isLast.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function sendCorrispettivo(ByVal token As String, ByVal fileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal [file]() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal hashFile() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal descriptor() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal hashDescriptor() As Byte, ByVal isLast As Boolean) As <System.Xml.Serialization.XmlElementAttribute("sendCorrispettivoReturn")> fatelwV2Return
            ' Seven values in parameter order; file, hashFile, descriptor and hashDescriptor are
            ' all byte arrays, so a swap among them compiles cleanly yet sends mismatched data.
            Dim results() As Object = Me.Invoke("sendCorrispettivo", New Object() {token, fileName, [file], hashFile, descriptor, hashDescriptor, isLast})
            ' A fault from the service is thrown by Invoke as an exception; only a normal response
            ' reaches this cast.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        ''' <summary>
        ''' Forwards to the full overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub sendCorrispettivoAsync(ByVal token As String, ByVal fileName As String, ByVal [file]() As Byte, ByVal hashFile() As Byte, ByVal descriptor() As Byte, ByVal hashDescriptor() As Byte, ByVal isLast As Boolean)
            Me.sendCorrispettivoAsync(token, fileName, [file], hashFile, descriptor, hashDescriptor, isLast, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async upload of the file and descriptor pairs; the caller keeps running while the
        ''' request is in flight.
        ''' </summary>
        Public Overloads Sub sendCorrispettivoAsync(ByVal token As String, ByVal fileName As String, ByVal [file]() As Byte, ByVal hashFile() As Byte, ByVal descriptor() As Byte, ByVal hashDescriptor() As Byte, ByVal isLast As Boolean, ByVal userState As Object)
            ' The delegate is created on first use and shared by later calls on this instance.
            If (Me.sendCorrispettivoOperationCompleted Is Nothing) Then
                Me.sendCorrispettivoOperationCompleted = AddressOf Me.OnsendCorrispettivoOperationCompleted
            End If
            ' Builds the same seven-element array as sendCorrispettivo so both paths send
            ' identical envelopes.
            Me.InvokeAsync("sendCorrispettivo", New Object() {token, fileName, [file], hashFile, descriptor, hashDescriptor, isLast}, Me.sendCorrispettivoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for sendCorrispettivo.
        ''' </summary>
        Private Sub OnsendCorrispettivoOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event and no args allocation.
            If (Not (Me.sendCorrispettivoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState comes back as passed, so a handler can match the result to the upload
                ' it started.
                RaiseEvent sendCorrispettivoCompleted(Me, New sendCorrispettivoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Retrieval by a single id string, so there is no item array here, plus idUserExt; the
        ''' file content comes back inside fatelwV2Return.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getCorrispettivoFile(ByVal token As String, ByVal id As String, ByVal idUserExt As String) As <System.Xml.Serialization.XmlElementAttribute("getCorrispettivoFileReturn")> fatelwV2Return
            ' The three strings are sent as given; a Nothing value is serialized by XmlSerializer
            ' rules, not rejected by the proxy.
            Dim results() As Object = Me.Invoke("getCorrispettivoFile", New Object() {token, id, idUserExt})
            ' Cast to the shared return type; an empty result comes back as Nothing.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        ''' <summary>
        ''' Convenience overload without userState.
        ''' </summary>
        Public Overloads Sub getCorrispettivoFileAsync(ByVal token As String, ByVal id As String, ByVal idUserExt As String)
            Me.getCorrispettivoFileAsync(token, id, idUserExt, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking form of getCorrispettivoFile.
        ''' </summary>
        Public Overloads Sub getCorrispettivoFileAsync(ByVal token As String, ByVal id As String, ByVal idUserExt As String, ByVal userState As Object)
            ' The callback field is filled on the first async call only.
            If (Me.getCorrispettivoFileOperationCompleted Is Nothing) Then
                Me.getCorrispettivoFileOperationCompleted = AddressOf Me.OngetCorrispettivoFileOperationCompleted
            End If
            ' Argument order is token, id, idUserExt, matching the blocking function whose
            ' metadata is reused.
            Me.InvokeAsync("getCorrispettivoFile", New Object() {token, id, idUserExt}, Me.getCorrispettivoFileOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion path for getCorrispettivoFile.
        ''' </summary>
        Private Sub OngetCorrispettivoFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCorrispettivoFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the result, error, cancel flag and caller token in one args object.
                RaiseEvent getCorrispettivoFileCompleted(Me, New getCorrispettivoFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Plural form of getCorrispettivoFile: ids is a string array serialized as unqualified
        ''' item elements, so several files are requested in one round trip.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getCorrispettiviFiles(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal ids() As String, ByVal idUserExt As String) As <System.Xml.Serialization.XmlElementAttribute("getCorrispettiviFilesReturn")> fatelwV2Return
            ' The ids array is passed as one argument in the object array, not spread out, which
            ' keeps it aligned with the ids parameter.
            Dim results() As Object = Me.Invoke("getCorrispettiviFiles", New Object() {token, ids, idUserExt})
            ' Every requested file comes back inside this single fatelwV2Return.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub getCorrispettiviFilesAsync(ByVal token As String, ByVal ids() As String, ByVal idUserExt As String)
            Me.getCorrispettiviFilesAsync(token, ids, idUserExt, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async batch retrieval; a large ids array makes a correspondingly large response,
        ''' delivered in one event.
        ''' </summary>
        Public Overloads Sub getCorrispettiviFilesAsync(ByVal token As String, ByVal ids() As String, ByVal idUserExt As String, ByVal userState As Object)
            ' The callback delegate is cached after first use.
            If (Me.getCorrispettiviFilesOperationCompleted Is Nothing) Then
                Me.getCorrispettiviFilesOperationCompleted = AddressOf Me.OngetCorrispettiviFilesOperationCompleted
            End If
            ' Same array layout as the blocking call: token, ids, idUserExt.
            Me.InvokeAsync("getCorrispettiviFiles", New Object() {token, ids, idUserExt}, Me.getCorrispettiviFilesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for getCorrispettiviFiles.
        ''' </summary>
        Private Sub OngetCorrispettiviFilesOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCorrispettiviFilesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised with the deserialized response or the error that stopped it.
                RaiseEvent getCorrispettiviFilesCompleted(Me, New getCorrispettiviFilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' dateFrom and dateTo are plain strings with no parsing or formatting in this proxy, so
        ''' the caller must supply the form the service accepts; allDocuments is sent as an xsd
        ''' boolean, true or false.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getCorrispettiviList(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFrom As String, ByVal dateTo As String, ByVal idEsercente As String) As <System.Xml.Serialization.XmlElementAttribute("getCorrispettiviListReturn")> fatelwV2Return
            ' Values are serialized in the order token, allDocuments, dateFrom, dateTo,
            ' idEsercente; swapping the two dates compiles but sends a reversed range.
            Dim results() As Object = Me.Invoke("getCorrispettiviList", New Object() {token, allDocuments, dateFrom, dateTo, idEsercente})
            ' The listing is returned inside fatelwV2Return like every other operation here.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        ''' <summary>
        ''' Forwards to the six-argument overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub getCorrispettiviListAsync(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFrom As String, ByVal dateTo As String, ByVal idEsercente As String)
            Me.getCorrispettiviListAsync(token, allDocuments, dateFrom, dateTo, idEsercente, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async listing query; the result arrives through getCorrispettiviListCompleted.
        ''' </summary>
        Public Overloads Sub getCorrispettiviListAsync(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFrom As String, ByVal dateTo As String, ByVal idEsercente As String, ByVal userState As Object)
            ' The callback delegate is created once and reused.
            If (Me.getCorrispettiviListOperationCompleted Is Nothing) Then
                Me.getCorrispettiviListOperationCompleted = AddressOf Me.OngetCorrispettiviListOperationCompleted
            End If
            ' Same argument order as the blocking getCorrispettiviList.
            Me.InvokeAsync("getCorrispettiviList", New Object() {token, allDocuments, dateFrom, dateTo, idEsercente}, Me.getCorrispettiviListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the listing query.
        ''' </summary>
        Private Sub OngetCorrispettiviListOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCorrispettiviListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the captured synchronization context when one exists.
                RaiseEvent getCorrispettiviListCompleted(Me, New getCorrispettiviListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Single-document upload with file and descriptor pairs, all base64-encoded; the request
        ''' has the same shape as sendCorrispettivo, with a different operation and return element
        ''' name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function sendDocumentOPC(ByVal token As String, ByVal fileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal [file]() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal hashFile() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal descriptor() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal hashDescriptor() As Byte, ByVal isLast As Boolean) As <System.Xml.Serialization.XmlElementAttribute("sendDocumentOPCReturn")> fatelwV2Return
            ' The proxy does not check that the hashes match their payloads; they are sent as
            ' supplied.
            Dim results() As Object = Me.Invoke("sendDocumentOPC", New Object() {token, fileName, [file], hashFile, descriptor, hashDescriptor, isLast})
            ' Returns the sendDocumentOPCReturn content cast to fatelwV2Return.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        ''' <summary>
        ''' Overload without a caller token.
        ''' </summary>
        Public Overloads Sub sendDocumentOPCAsync(ByVal token As String, ByVal fileName As String, ByVal [file]() As Byte, ByVal hashFile() As Byte, ByVal descriptor() As Byte, ByVal hashDescriptor() As Byte, ByVal isLast As Boolean)
            Me.sendDocumentOPCAsync(token, fileName, [file], hashFile, descriptor, hashDescriptor, isLast, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of sendDocumentOPC.
        ''' </summary>
        Public Overloads Sub sendDocumentOPCAsync(ByVal token As String, ByVal fileName As String, ByVal [file]() As Byte, ByVal hashFile() As Byte, ByVal descriptor() As Byte, ByVal hashDescriptor() As Byte, ByVal isLast As Boolean, ByVal userState As Object)
            ' The callback delegate is filled on first use.
            If (Me.sendDocumentOPCOperationCompleted Is Nothing) Then
                Me.sendDocumentOPCOperationCompleted = AddressOf Me.OnsendDocumentOPCOperationCompleted
            End If
            ' InvokeAsync finds the sendDocumentOPC function by this name, so the string must
            ' match it exactly.
            Me.InvokeAsync("sendDocumentOPC", New Object() {token, fileName, [file], hashFile, descriptor, hashDescriptor, isLast}, Me.sendDocumentOPCOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for sendDocumentOPC.
        ''' </summary>
        Private Sub OnsendDocumentOPCOperationCompleted(ByVal arg As Object)
            If (Not (Me.sendDocumentOPCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors and cancellation are reported only through these args, never thrown.
                RaiseEvent sendDocumentOPCCompleted(Me, New sendDocumentOPCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Plural variant with a single file and hash and no descriptor pair, the same
        ''' five-parameter shape as sendCorrispettivi.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function sendDocumentsOPC(ByVal token As String, ByVal fileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal [file]() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal hashFile() As Byte, ByVal isLast As Boolean) As <System.Xml.Serialization.XmlElementAttribute("sendDocumentsOPCReturn")> fatelwV2Return
            ' Five values in parameter order; isLast is the last element and is passed through
            ' unchanged.
            Dim results() As Object = Me.Invoke("sendDocumentsOPC", New Object() {token, fileName, [file], hashFile, isLast})
            ' Cast of the sendDocumentsOPCReturn element.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub sendDocumentsOPCAsync(ByVal token As String, ByVal fileName As String, ByVal [file]() As Byte, ByVal hashFile() As Byte, ByVal isLast As Boolean)
            Me.sendDocumentsOPCAsync(token, fileName, [file], hashFile, isLast, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of sendDocumentsOPC.
        ''' </summary>
        Public Overloads Sub sendDocumentsOPCAsync(ByVal token As String, ByVal fileName As String, ByVal [file]() As Byte, ByVal hashFile() As Byte, ByVal isLast As Boolean, ByVal userState As Object)
            ' Created once, then shared by later calls.
            If (Me.sendDocumentsOPCOperationCompleted Is Nothing) Then
                Me.sendDocumentsOPCOperationCompleted = AddressOf Me.OnsendDocumentsOPCOperationCompleted
            End If
            ' Same five-element array as the blocking call.
            Me.InvokeAsync("sendDocumentsOPC", New Object() {token, fileName, [file], hashFile, isLast}, Me.sendDocumentsOPCOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for sendDocumentsOPC.
        ''' </summary>
        Private Sub OnsendDocumentsOPCOperationCompleted(ByVal arg As Object)
            If (Not (Me.sendDocumentsOPCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap the raw completion state for handlers.
                RaiseEvent sendDocumentsOPCCompleted(Me, New sendDocumentsOPCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Seven-parameter upload with file and descriptor pairs, matching sendDocumentOPC in shape
        ''' under the sendDocumentPSND name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function sendDocumentPSND(ByVal token As String, ByVal fileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal [file]() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal hashFile() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal descriptor() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal hashDescriptor() As Byte, ByVal isLast As Boolean) As <System.Xml.Serialization.XmlElementAttribute("sendDocumentPSNDReturn")> fatelwV2Return
            ' Order of the four byte arrays matters, as in the other descriptor uploads.
            Dim results() As Object = Me.Invoke("sendDocumentPSND", New Object() {token, fileName, [file], hashFile, descriptor, hashDescriptor, isLast})
            ' Returns the deserialized sendDocumentPSNDReturn.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        ''' <summary>
        ''' Overload without userState.
        ''' </summary>
        Public Overloads Sub sendDocumentPSNDAsync(ByVal token As String, ByVal fileName As String, ByVal [file]() As Byte, ByVal hashFile() As Byte, ByVal descriptor() As Byte, ByVal hashDescriptor() As Byte, ByVal isLast As Boolean)
            Me.sendDocumentPSNDAsync(token, fileName, [file], hashFile, descriptor, hashDescriptor, isLast, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of sendDocumentPSND.
        ''' </summary>
        Public Overloads Sub sendDocumentPSNDAsync(ByVal token As String, ByVal fileName As String, ByVal [file]() As Byte, ByVal hashFile() As Byte, ByVal descriptor() As Byte, ByVal hashDescriptor() As Byte, ByVal isLast As Boolean, ByVal userState As Object)
            ' The callback delegate is cached for this proxy instance.
            If (Me.sendDocumentPSNDOperationCompleted Is Nothing) Then
                Me.sendDocumentPSNDOperationCompleted = AddressOf Me.OnsendDocumentPSNDOperationCompleted
            End If
            ' Argument array identical to the blocking call's.
            Me.InvokeAsync("sendDocumentPSND", New Object() {token, fileName, [file], hashFile, descriptor, hashDescriptor, isLast}, Me.sendDocumentPSNDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for sendDocumentPSND.
        ''' </summary>
        Private Sub OnsendDocumentPSNDOperationCompleted(ByVal arg As Object)
            If (Not (Me.sendDocumentPSNDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards all four completion fields unchanged.
                RaiseEvent sendDocumentPSNDCompleted(Me, New sendDocumentPSNDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Five-parameter variant without a descriptor, like sendDocumentsOPC, under the
        ''' sendDocumentsPSND name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function sendDocumentsPSND(ByVal token As String, ByVal fileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal [file]() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal hashFile() As Byte, ByVal isLast As Boolean) As <System.Xml.Serialization.XmlElementAttribute("sendDocumentsPSNDReturn")> fatelwV2Return
            ' Values in order: token, fileName, file, hashFile, isLast.
            Dim results() As Object = Me.Invoke("sendDocumentsPSND", New Object() {token, fileName, [file], hashFile, isLast})
            ' Cast of the sendDocumentsPSNDReturn element.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub sendDocumentsPSNDAsync(ByVal token As String, ByVal fileName As String, ByVal [file]() As Byte, ByVal hashFile() As Byte, ByVal isLast As Boolean)
            Me.sendDocumentsPSNDAsync(token, fileName, [file], hashFile, isLast, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of sendDocumentsPSND.
        ''' </summary>
        Public Overloads Sub sendDocumentsPSNDAsync(ByVal token As String, ByVal fileName As String, ByVal [file]() As Byte, ByVal hashFile() As Byte, ByVal isLast As Boolean, ByVal userState As Object)
            ' The delegate is set on first use.
            If (Me.sendDocumentsPSNDOperationCompleted Is Nothing) Then
                Me.sendDocumentsPSNDOperationCompleted = AddressOf Me.OnsendDocumentsPSNDOperationCompleted
            End If
            ' Same array as the blocking call; the name string must match the function.
            Me.InvokeAsync("sendDocumentsPSND", New Object() {token, fileName, [file], hashFile, isLast}, Me.sendDocumentsPSNDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for sendDocumentsPSND.
        ''' </summary>
        Private Sub OnsendDocumentsPSNDOperationCompleted(ByVal arg As Object)
            If (Not (Me.sendDocumentsPSNDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is attached.
                RaiseEvent sendDocumentsPSNDCompleted(Me, New sendDocumentsPSNDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' General upload with file and descriptor pairs, the same seven-parameter shape as the OPC
        ''' and PSND variants.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function sendDocument(ByVal token As String, ByVal fileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal [file]() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal hashFile() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal descriptor() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal hashDescriptor() As Byte, ByVal isLast As Boolean) As <System.Xml.Serialization.XmlElementAttribute("sendDocumentReturn")> fatelwV2Return
            ' Byte arrays are base64-encoded by the serializer; the proxy does not alter them.
            Dim results() As Object = Me.Invoke("sendDocument", New Object() {token, fileName, [file], hashFile, descriptor, hashDescriptor, isLast})
            ' Returns the sendDocumentReturn element as fatelwV2Return.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        ''' <summary>
        ''' Overload without userState.
        ''' </summary>
        Public Overloads Sub sendDocumentAsync(ByVal token As String, ByVal fileName As String, ByVal [file]() As Byte, ByVal hashFile() As Byte, ByVal descriptor() As Byte, ByVal hashDescriptor() As Byte, ByVal isLast As Boolean)
            Me.sendDocumentAsync(token, fileName, [file], hashFile, descriptor, hashDescriptor, isLast, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async form of sendDocument.
        ''' </summary>
        Public Overloads Sub sendDocumentAsync(ByVal token As String, ByVal fileName As String, ByVal [file]() As Byte, ByVal hashFile() As Byte, ByVal descriptor() As Byte, ByVal hashDescriptor() As Byte, ByVal isLast As Boolean, ByVal userState As Object)
            ' The callback delegate is created once.
            If (Me.sendDocumentOperationCompleted Is Nothing) Then
                Me.sendDocumentOperationCompleted = AddressOf Me.OnsendDocumentOperationCompleted
            End If
            ' InvokeAsync reuses sendDocument's metadata through this name.
            Me.InvokeAsync("sendDocument", New Object() {token, fileName, [file], hashFile, descriptor, hashDescriptor, isLast}, Me.sendDocumentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for sendDocument.
        ''' </summary>
        Private Sub OnsendDocumentOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the outcome is discarded.
            If (Not (Me.sendDocumentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the result, error, cancel flag and the caller's token.
                RaiseEvent sendDocumentCompleted(Me, New sendDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
