' Client-side SOAP proxy operations for a remote document service, each offered as a blocking
' function plus two asynchronous overloads. The blocking function hands the operation name and an
' argument array to the inherited Invoke, which sends an RPC-style, literal-use message under the
' urn:ws.fatelw.valnotia.it namespace, waits for the reply and casts the first returned element to
' fatelwV2Return. The asynchronous overloads go through InvokeAsync with a callback delegate that
' is kept in a per-operation field and created on first use. When the request ends, that callback
' wraps the outcome in an operation-specific event-args object and raises the matching Completed
' event. The shorter async overloads forward to the longer ones with a Nothing user state, so a
' caller that runs several calls at once must pass its own state object to tell the results apart.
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
        Public Overloads Sub getDocumentFilesAttachOPCAsync(ByVal token As String, ByVal id As String, ByVal userState As Object)
            ' The delegate is created only on the first asynchronous call and stored in the field.
            ' Later calls on the same proxy instance reuse that one callback instead of allocating
            ' a new one each time.
            If (Me.getDocumentFilesAttachOPCOperationCompleted Is Nothing) Then
                Me.getDocumentFilesAttachOPCOperationCompleted = AddressOf Me.OngetDocumentFilesAttachOPCOperationCompleted
            End If
            ' The base class uses the operation name string to find the matching SOAP-described
            ' method on this proxy and its message layout, so the string must stay identical to
            ' that method's name. Token and id must appear in the same order as that method's
            ' parameters. userState is returned unchanged to the completion handler.
            Me.InvokeAsync("getDocumentFilesAttachOPC", New Object() {token, id}, Me.getDocumentFilesAttachOPCOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this when the request started by InvokeAsync ends, whether it
        ''' succeeded, failed or was cancelled. The call is posted through the synchronization
        ''' context that was current when the request began, so in a UI application the handlers run
        ''' on that UI thread.
        ''' </summary>
        Private Sub OngetDocumentFilesAttachOPCOperationCompleted(ByVal arg As Object)
            ' The check reads the event's compiler-generated backing field. If nobody is
            ' subscribed, the outcome, including any error, is discarded and no event-args object
            ' is built.
            If (Not (Me.getDocumentFilesAttachOPCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results holds the decoded return values, Error holds the exception if the call
                ' failed, Cancelled shows whether CancelAsync stopped it, and UserState is the
                ' caller's object. All four are passed unchanged into the operation-specific args.
                RaiseEvent getDocumentFilesAttachOPCCompleted(Me, New getDocumentFilesAttachOPCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getFatturaFile(ByVal token As String, ByVal id As String, ByVal position As Integer) As <System.Xml.Serialization.XmlElementAttribute("getFatturaFileReturn")> fatelwV2Return
            ' Invoke writes token, id and position into the request and blocks until the reply
            ' arrives. For example, a position of 2 is sent as the integer text 2. A SOAP fault
            ' from the server is raised here as a SoapException, and in that case nothing is
            ' returned.
            Dim results() As Object = Me.Invoke("getFatturaFile", New Object() {token, id, position})
            ' Index 0 of the result array is the return value, read from the getFatturaFileReturn
            ' element. CType turns a Nothing element into Nothing instead of failing, but an
            ' element of any other type throws InvalidCastException.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getFatturaFileAsync(ByVal token As String, ByVal id As String, ByVal position As Integer)
            ' Forwards to the four-argument overload with Nothing as the user state. As a result,
            ' the completion event cannot tell this call apart from other getFatturaFile calls
            ' started the same way.
            Me.getFatturaFileAsync(token, id, position, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getFatturaFileAsync(ByVal token As String, ByVal id As String, ByVal position As Integer, ByVal userState As Object)
            If (Me.getFatturaFileOperationCompleted Is Nothing) Then
                ' The field keeps this delegate for the lifetime of the proxy, so every later
                ' getFatturaFile call skips this assignment.
                Me.getFatturaFileOperationCompleted = AddressOf Me.OngetFatturaFileOperationCompleted
            End If
            ' Returns at once. The result arrives only through getFatturaFileCompleted, so a
            ' caller that never subscribes gets neither a result nor an error report from this
            ' call.
            Me.InvokeAsync("getFatturaFile", New Object() {token, id, position}, Me.getFatturaFileOperationCompleted, userState)
        End Sub
        
        Private Sub OngetFatturaFileOperationCompleted(ByVal arg As Object)
            ' Because the check runs when the call completes, not when it starts, a handler
            ' attached while the request is in flight still receives the event.
            If (Not (Me.getFatturaFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender argument is this proxy instance, so one handler can serve several
                ' proxies and still tell which one finished.
                RaiseEvent getFatturaFileCompleted(Me, New getFatturaFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function valDocument(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("valDocumentReturn")> fatelwV2Return
            ' The id array is written as one wrapper element whose children are unqualified item
            ' elements, in array order. For example, id = {"A", "B"} produces two item children,
            ' and an empty array produces a wrapper with no children.
            Dim results() As Object = Me.Invoke("valDocument", New Object() {token, id})
            ' As with the other synchronous calls, the single return value sits at index 0 and
            ' comes from the valDocumentReturn element of the response.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub valDocumentAsync(ByVal token As String, ByVal id() As String)
            ' Passes Nothing as the user state. Use the three-argument overload when several
            ' validations may be pending and their results must be matched to their requests.
            Me.valDocumentAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub valDocumentAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.valDocumentOperationCompleted Is Nothing) Then
                ' Only the first valDocumentAsync call on a proxy reaches this assignment. Every
                ' later call uses the stored delegate.
                Me.valDocumentOperationCompleted = AddressOf Me.OnvalDocumentOperationCompleted
            End If
            ' The id array is placed as a single entry of the argument array, not spread out. The
            ' server therefore sees exactly two parameters: the token and the list.
            Me.InvokeAsync("valDocument", New Object() {token, id}, Me.valDocumentOperationCompleted, userState)
        End Sub
        
        Private Sub OnvalDocumentOperationCompleted(ByVal arg As Object)
            If (Not (Me.valDocumentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers see Cancelled set to True when CancelAsync was called with this call's
                ' user state before the reply arrived. In that case Results is not meant to be
                ' read.
                RaiseEvent valDocumentCompleted(Me, New valDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function valDocumentDF(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("valDocumentDFReturn")> fatelwV2Return
            ' Has the same wire shape as valDocument, a token followed by an item-wrapped id list.
            ' It differs only in the operation name and in reading the valDocumentDFReturn element
            ' from the reply.
            Dim results() As Object = Me.Invoke("valDocumentDF", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub valDocumentDFAsync(ByVal token As String, ByVal id() As String)
            Me.valDocumentDFAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub valDocumentDFAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            ' Lazy creation as elsewhere. Removing the Nothing check would build a fresh delegate
            ' on every call, but the behavior would otherwise stay the same.
            If (Me.valDocumentDFOperationCompleted Is Nothing) Then
                Me.valDocumentDFOperationCompleted = AddressOf Me.OnvalDocumentDFOperationCompleted
            End If
            ' The operation name passed here must match the one used by the synchronous
            ' valDocumentDF, or the base class will not find the message layout.
            Me.InvokeAsync("valDocumentDF", New Object() {token, id}, Me.valDocumentDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnvalDocumentDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.valDocumentDFCompletedEvent) Is Nothing) Then
                ' A failed valDocumentDF request does not throw at this point. The exception
                ' travels to the handlers in invokeArgs.Error instead.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent valDocumentDFCompleted(Me, New valDocumentDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function valDocumentLI(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("valDocumentLIReturn")> fatelwV2Return
            ' Same shape as valDocument and valDocumentDF: the token plus an id list of
            ' unqualified item elements. The answer is read from valDocumentLIReturn.
            Dim results() As Object = Me.Invoke("valDocumentLI", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub valDocumentLIAsync(ByVal token As String, ByVal id() As String)
            ' Short overload. The call is indistinguishable from other valDocumentLI calls that
            ' also pass no user state.
            Me.valDocumentLIAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub valDocumentLIAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.valDocumentLIOperationCompleted Is Nothing) Then
                Me.valDocumentLIOperationCompleted = AddressOf Me.OnvalDocumentLIOperationCompleted
            End If
            ' The token and id list are handed to the base class with the stored callback. The
            ' method returns before any network reply is received.
            Me.InvokeAsync("valDocumentLI", New Object() {token, id}, Me.valDocumentLIOperationCompleted, userState)
        End Sub
        
        Private Sub OnvalDocumentLIOperationCompleted(ByVal arg As Object)
            If (Not (Me.valDocumentLICompletedEvent) Is Nothing) Then
                ' Handlers must check Error and Cancelled before using the result, because Results
                ' is the raw array from the base class and is only meaningful after a successful
                ' call.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent valDocumentLICompleted(Me, New valDocumentLICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function valDocumentPSND(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("valDocumentPSNDReturn")> fatelwV2Return
            ' Sends the token and an item-wrapped id list, as the other validation calls do. The
            ' returned value is read from the valDocumentPSNDReturn element.
            Dim results() As Object = Me.Invoke("valDocumentPSND", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub valDocumentPSNDAsync(ByVal token As String, ByVal id() As String)
            Me.valDocumentPSNDAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub valDocumentPSNDAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.valDocumentPSNDOperationCompleted Is Nothing) Then
                Me.valDocumentPSNDOperationCompleted = AddressOf Me.OnvalDocumentPSNDOperationCompleted
            End If
            ' Starts the request in the background. Its outcome reaches subscribers only through
            ' valDocumentPSNDCompleted.
            Me.InvokeAsync("valDocumentPSND", New Object() {token, id}, Me.valDocumentPSNDOperationCompleted, userState)
        End Sub
        
        Private Sub OnvalDocumentPSNDOperationCompleted(ByVal arg As Object)
            If (Not (Me.valDocumentPSNDCompletedEvent) Is Nothing) Then
                ' The cast relies on the base class always passing an InvokeCompletedEventArgs to
                ' this callback. Any other object would raise InvalidCastException on the
                ' completing thread.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent valDocumentPSNDCompleted(Me, New valDocumentPSNDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function chkDocumentLI(ByVal token As String, ByVal fileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal file() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal hashFile() As Byte) As <System.Xml.Serialization.XmlElementAttribute("chkDocumentLIReturn")> fatelwV2Return
            ' Unlike the validation and signing calls, this sends content rather than identifiers:
            ' fileName as a string and both byte arrays as base64Binary text. This enlarges each
            ' array by about a third; for example, 3 bytes become 4 characters and 4 bytes become
            ' 8 characters with padding.
            Dim results() As Object = Me.Invoke("chkDocumentLI", New Object() {token, fileName, file, hashFile})
            ' The reply's chkDocumentLIReturn element is returned as fatelwV2Return. A fault
            ' raised inside Invoke means this line is never reached.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub chkDocumentLIAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte)
            ' hashFile is sent exactly as given. Nothing in this proxy computes it or compares it
            ' with file.
            Me.chkDocumentLIAsync(token, fileName, file, hashFile, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub chkDocumentLIAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal userState As Object)
            If (Me.chkDocumentLIOperationCompleted Is Nothing) Then
                Me.chkDocumentLIOperationCompleted = AddressOf Me.OnchkDocumentLIOperationCompleted
            End If
            ' All four values go into one argument array in the order token, fileName, file,
            ' hashFile, which matches the parameter order of chkDocumentLI.
            Me.InvokeAsync("chkDocumentLI", New Object() {token, fileName, file, hashFile}, Me.chkDocumentLIOperationCompleted, userState)
        End Sub
        
        Private Sub OnchkDocumentLIOperationCompleted(ByVal arg As Object)
            If (Not (Me.chkDocumentLICompletedEvent) Is Nothing) Then
                ' The cast prepares the completion data so it can be wrapped for
                ' chkDocumentLICompleted subscribers.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent chkDocumentLICompleted(Me, New chkDocumentLICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function chkDocumentDF(ByVal token As String, ByVal fileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal file() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal hashFile() As Byte) As <System.Xml.Serialization.XmlElementAttribute("chkDocumentDFReturn")> fatelwV2Return
            ' Uses the same layout as chkDocumentLI, with the file and its hash encoded as base64.
            ' Only the operation name and the chkDocumentDFReturn element differ.
            Dim results() As Object = Me.Invoke("chkDocumentDF", New Object() {token, fileName, file, hashFile})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub chkDocumentDFAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte)
            ' Passes Nothing as the user state. Both byte arrays are passed by reference to the
            ' longer overload, not duplicated.
            Me.chkDocumentDFAsync(token, fileName, file, hashFile, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub chkDocumentDFAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal userState As Object)
            If (Me.chkDocumentDFOperationCompleted Is Nothing) Then
                Me.chkDocumentDFOperationCompleted = AddressOf Me.OnchkDocumentDFOperationCompleted
            End If
            ' The order of the four arguments must match the chkDocumentDF parameters. Swapping
            ' file and hashFile would still serialize, but would send each array in the other's
            ' element.
            Me.InvokeAsync("chkDocumentDF", New Object() {token, fileName, file, hashFile}, Me.chkDocumentDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnchkDocumentDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.chkDocumentDFCompletedEvent) Is Nothing) Then
                ' This runs only when at least one handler is attached to chkDocumentDFCompleted.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent chkDocumentDFCompleted(Me, New chkDocumentDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function signDocument(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("signDocumentReturn")> fatelwV2Return
            ' Sends the token and an item-wrapped id list for signing. The answer is read from the
            ' signDocumentReturn element.
            Dim results() As Object = Me.Invoke("signDocument", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub signDocumentAsync(ByVal token As String, ByVal id() As String)
            ' Short overload. Without a user state, a specific pending signing request cannot be
            ' singled out later.
            Me.signDocumentAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub signDocumentAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.signDocumentOperationCompleted Is Nothing) Then
                Me.signDocumentOperationCompleted = AddressOf Me.OnsignDocumentOperationCompleted
            End If
            ' The name signDocument must match the synchronous method exactly, because the base
            ' class looks up the serialization layout by this name.
            Me.InvokeAsync("signDocument", New Object() {token, id}, Me.signDocumentOperationCompleted, userState)
        End Sub
        
        Private Sub OnsignDocumentOperationCompleted(ByVal arg As Object)
            If (Not (Me.signDocumentCompletedEvent) Is Nothing) Then
                ' The cast always precedes the event so that handlers receive typed results, error
                ' and cancellation data rather than a bare Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent signDocumentCompleted(Me, New signDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function signDocumentService(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String, ByVal signService As String) As <System.Xml.Serialization.XmlElementAttribute("signDocumentServiceReturn")> fatelwV2Return
            ' Adds a third parameter, signService, as a plain string after the id list. For
            ' example, token, {"A"} and a service name produce three parameters in that order.
            Dim results() As Object = Me.Invoke("signDocumentService", New Object() {token, id, signService})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub signDocumentServiceAsync(ByVal token As String, ByVal id() As String, ByVal signService As String)
            ' Passes signService through unchanged and supplies Nothing for the user state.
            Me.signDocumentServiceAsync(token, id, signService, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub signDocumentServiceAsync(ByVal token As String, ByVal id() As String, ByVal signService As String, ByVal userState As Object)
            If (Me.signDocumentServiceOperationCompleted Is Nothing) Then
                Me.signDocumentServiceOperationCompleted = AddressOf Me.OnsignDocumentServiceOperationCompleted
            End If
            ' signService is the third entry of the argument array, in the same position it has in
            ' the synchronous signDocumentService.
            Me.InvokeAsync("signDocumentService", New Object() {token, id, signService}, Me.signDocumentServiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnsignDocumentServiceOperationCompleted(ByVal arg As Object)
            If (Not (Me.signDocumentServiceCompletedEvent) Is Nothing) Then
                ' Outcome data for signDocumentServiceCompleted is built only when a subscriber
                ' exists.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent signDocumentServiceCompleted(Me, New signDocumentServiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function signDocumentDF(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String, ByVal signService As String) As <System.Xml.Serialization.XmlElementAttribute("signDocumentDFReturn")> fatelwV2Return
            ' Has the same three-parameter shape as signDocumentService, with the id list first
            ' and then signService. The reply is read from signDocumentDFReturn.
            Dim results() As Object = Me.Invoke("signDocumentDF", New Object() {token, id, signService})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub signDocumentDFAsync(ByVal token As String, ByVal id() As String, ByVal signService As String)
            Me.signDocumentDFAsync(token, id, signService, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub signDocumentDFAsync(ByVal token As String, ByVal id() As String, ByVal signService As String, ByVal userState As Object)
            If (Me.signDocumentDFOperationCompleted Is Nothing) Then
                Me.signDocumentDFOperationCompleted = AddressOf Me.OnsignDocumentDFOperationCompleted
            End If
            ' The request runs in the background. The stored delegate is what connects its
            ' completion to signDocumentDFCompleted.
            Me.InvokeAsync("signDocumentDF", New Object() {token, id, signService}, Me.signDocumentDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnsignDocumentDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.signDocumentDFCompletedEvent) Is Nothing) Then
                ' Results, Error, Cancelled and UserState pass straight through, with no extra
                ' checks at this level.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent signDocumentDFCompleted(Me, New signDocumentDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function signDocumentLI(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String, ByVal signService As String) As <System.Xml.Serialization.XmlElementAttribute("signDocumentLIReturn")> fatelwV2Return
            ' Sends token, the item-wrapped id list and signService. The result comes from the
            ' signDocumentLIReturn element.
            Dim results() As Object = Me.Invoke("signDocumentLI", New Object() {token, id, signService})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub signDocumentLIAsync(ByVal token As String, ByVal id() As String, ByVal signService As String)
            Me.signDocumentLIAsync(token, id, signService, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub signDocumentLIAsync(ByVal token As String, ByVal id() As String, ByVal signService As String, ByVal userState As Object)
            If (Me.signDocumentLIOperationCompleted Is Nothing) Then
                Me.signDocumentLIOperationCompleted = AddressOf Me.OnsignDocumentLIOperationCompleted
            End If
            ' Reuses the delegate stored in signDocumentLIOperationCompleted. The three arguments
            ' are kept in the declared order.
            Me.InvokeAsync("signDocumentLI", New Object() {token, id, signService}, Me.signDocumentLIOperationCompleted, userState)
        End Sub
        
        Private Sub OnsignDocumentLIOperationCompleted(ByVal arg As Object)
            If (Not (Me.signDocumentLICompletedEvent) Is Nothing) Then
                ' Handlers see the same user-state object the caller passed to
                ' signDocumentLIAsync, which lets them match this reply to its request.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent signDocumentLICompleted(Me, New signDocumentLICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function signAndConfirmDocument(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("signAndConfirmDocumentReturn")> fatelwV2Return
            ' Takes only the token and id list, with no signService parameter. The reply is read
            ' from signAndConfirmDocumentReturn.
            Dim results() As Object = Me.Invoke("signAndConfirmDocument", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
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
            ' Starts the combined request. Its result, error or cancellation reaches only
            ' subscribers of signAndConfirmDocumentCompleted.
            Me.InvokeAsync("signAndConfirmDocument", New Object() {token, id}, Me.signAndConfirmDocumentOperationCompleted, userState)
        End Sub
        
        Private Sub OnsignAndConfirmDocumentOperationCompleted(ByVal arg As Object)
            If (Not (Me.signAndConfirmDocumentCompletedEvent) Is Nothing) Then
                ' If nothing is subscribed, this cast is skipped entirely and the outcome is
                ' dropped.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent signAndConfirmDocumentCompleted(Me, New signAndConfirmDocumentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function signAndConfirmDocumentService(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String, ByVal signService As String) As <System.Xml.Serialization.XmlElementAttribute("signAndConfirmDocumentServiceReturn")> fatelwV2Return
            ' The variant that adds signService as a third string parameter after the id list. The
            ' answer comes from signAndConfirmDocumentServiceReturn.
            Dim results() As Object = Me.Invoke("signAndConfirmDocumentService", New Object() {token, id, signService})
            Return CType(results(0),fatelwV2Return)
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
            ' The argument order is token, id, signService, matching the synchronous
            ' signAndConfirmDocumentService.
            Me.InvokeAsync("signAndConfirmDocumentService", New Object() {token, id, signService}, Me.signAndConfirmDocumentServiceOperationCompleted, userState)
        End Sub
        
        Private Sub OnsignAndConfirmDocumentServiceOperationCompleted(ByVal arg As Object)
            If (Not (Me.signAndConfirmDocumentServiceCompletedEvent) Is Nothing) Then
                ' Wraps the base-class completion data so that
                ' signAndConfirmDocumentServiceCompleted handlers receive it in typed form.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent signAndConfirmDocumentServiceCompleted(Me, New signAndConfirmDocumentServiceCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function signAndConfirmDocumentDF(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String, ByVal signService As String) As <System.Xml.Serialization.XmlElementAttribute("signAndConfirmDocumentDFReturn")> fatelwV2Return
            ' Same three-parameter layout as signAndConfirmDocumentService. It differs in the
            ' operation name and in reading the signAndConfirmDocumentDFReturn element.
            Dim results() As Object = Me.Invoke("signAndConfirmDocumentDF", New Object() {token, id, signService})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub signAndConfirmDocumentDFAsync(ByVal token As String, ByVal id() As String, ByVal signService As String)
            Me.signAndConfirmDocumentDFAsync(token, id, signService, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub signAndConfirmDocumentDFAsync(ByVal token As String, ByVal id() As String, ByVal signService As String, ByVal userState As Object)
            If (Me.signAndConfirmDocumentDFOperationCompleted Is Nothing) Then
                Me.signAndConfirmDocumentDFOperationCompleted = AddressOf Me.OnsignAndConfirmDocumentDFOperationCompleted
            End If
            ' Returns without waiting. The stored callback raises
            ' signAndConfirmDocumentDFCompleted when the reply, a fault or a cancellation arrives.
            Me.InvokeAsync("signAndConfirmDocumentDF", New Object() {token, id, signService}, Me.signAndConfirmDocumentDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnsignAndConfirmDocumentDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.signAndConfirmDocumentDFCompletedEvent) Is Nothing) Then
                ' An error from the request is delivered here through invokeArgs.Error, not thrown
                ' to the code that started the call.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent signAndConfirmDocumentDFCompleted(Me, New signAndConfirmDocumentDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function signAndConfirmDocumentLI(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String, ByVal signService As String) As <System.Xml.Serialization.XmlElementAttribute("signAndConfirmDocumentLIReturn")> fatelwV2Return
            ' Sends token, the id list and signService, and returns the value read from
            ' signAndConfirmDocumentLIReturn.
            Dim results() As Object = Me.Invoke("signAndConfirmDocumentLI", New Object() {token, id, signService})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub signAndConfirmDocumentLIAsync(ByVal token As String, ByVal id() As String, ByVal signService As String)
            Me.signAndConfirmDocumentLIAsync(token, id, signService, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub signAndConfirmDocumentLIAsync(ByVal token As String, ByVal id() As String, ByVal signService As String, ByVal userState As Object)
            If (Me.signAndConfirmDocumentLIOperationCompleted Is Nothing) Then
                Me.signAndConfirmDocumentLIOperationCompleted = AddressOf Me.OnsignAndConfirmDocumentLIOperationCompleted
            End If
            ' Uses the same lazily created delegate on every call. The three arguments are listed
            ' in parameter order.
            Me.InvokeAsync("signAndConfirmDocumentLI", New Object() {token, id, signService}, Me.signAndConfirmDocumentLIOperationCompleted, userState)
        End Sub
        
        Private Sub OnsignAndConfirmDocumentLIOperationCompleted(ByVal arg As Object)
            If (Not (Me.signAndConfirmDocumentLICompletedEvent) Is Nothing) Then
                ' The event's sender is this proxy, and the args carry the caller's user state
                ' unchanged.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent signAndConfirmDocumentLICompleted(Me, New signAndConfirmDocumentLICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function confDocument(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("confDocumentReturn")> fatelwV2Return
            ' Takes only the token and the item-wrapped id list. The reply is read from the
            ' confDocumentReturn element and cast to fatelwV2Return.
            Dim results() As Object = Me.Invoke("confDocument", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub confDocumentAsync(ByVal token As String, ByVal id() As String)
            ' Short overload that supplies Nothing as the user state for the confirmation request.
            Me.confDocumentAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub confDocumentAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.confDocumentOperationCompleted Is Nothing) Then
                Me.confDocumentOperationCompleted = AddressOf Me.OnconfDocumentOperationCompleted
            End If
            ' Starts the confirmation request in the background with the token and id list. The
            ' outcome is reported through the delegate stored in confDocumentOperationCompleted.
            Me.InvokeAsync("confDocument", New Object() {token, id}, Me.confDocumentOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
