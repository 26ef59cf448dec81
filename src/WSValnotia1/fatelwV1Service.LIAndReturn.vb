' Exposes the operations of a remote SOAP RPC service as methods on a client proxy class, plus the
' fatelwV1Return type that every operation returns. Each operation has a blocking method that
' passes its arguments to the base class's Invoke and casts the first result. Each also has a pair
' of Async overloads that start the same request through InvokeAsync. The async path shares one
' lazily created callback delegate per operation. When a request ends, that callback wraps the
' base class's completion data in an operation-specific event args object and raises the matching
' Completed event. Pending async calls are tagged by their userState, which CancelAsync uses to
' pick one to cancel.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSValnotia1
    
    Partial Public Class fatelwV1Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' This is the completion callback that InvokeAsync runs for the sendDocumentDF operation.
        ''' It receives the base class's InvokeCompletedEventArgs typed as Object, so the cast below
        ''' relies on InvokeAsync always delivering that type.
        ''' </summary>
        Private Sub OnsendDocumentDFOperationCompleted(ByVal arg As Object)
            ' sendDocumentDFCompletedEvent is the hidden delegate field that Visual Basic creates
            ' for the sendDocumentDFCompleted event. Testing it for Nothing skips building the
            ' event args when no handler is attached.
            If (Not (Me.sendDocumentDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. A handler
                ' must check Error and Cancelled before using the result, because a SOAP fault or
                ' transport failure on the async path arrives here in Error instead of being
                ' thrown.
                RaiseEvent sendDocumentDFCompleted(Me, New sendDocumentDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The empty first argument sends an empty SOAPAction header, and both the request and
        ''' response wrapper elements are qualified with the service URN. Under RPC encoding each
        ''' parameter name becomes the element name on the wire, so renaming token, fileName, file,
        ''' hashFile or isLast changes the request the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function sendDocumentsDF(ByVal token As String, ByVal fileName As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal file() As Byte, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal hashFile() As Byte, ByVal isLast As Boolean) As <System.Xml.Serialization.SoapElementAttribute("sendDocumentsDFReturn")> fatelwV1Return
            ' Invoke finds the method to serialize by the name string, so the string must stay
            ' equal to this method's own name. The object array is matched to the parameters by
            ' position, so it must keep their order. The call blocks until the response arrives
            ' and throws on a SOAP fault or transport error.
            Dim results() As Object = Me.Invoke("sendDocumentsDF", New Object() {token, fileName, file, hashFile, isLast})
            ' The response has a single return part, named sendDocumentsDFReturn by the attribute
            ' on the return type, so results holds it at index 0. CType throws
            ' InvalidCastException if that element cannot be converted to fatelwV1Return.
            Return CType(results(0),fatelwV1Return)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState, so the request carries no state object of its
        ''' own for CancelAsync or the Completed handler to identify it by.
        ''' </summary>
        Public Overloads Sub sendDocumentsDFAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal isLast As Boolean)
            Me.sendDocumentsDFAsync(token, fileName, file, hashFile, isLast, Nothing)
        End Sub
        
        Public Overloads Sub sendDocumentsDFAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal isLast As Boolean, ByVal userState As Object)
            ' The callback delegate is created on the first async call and then reused. Every
            ' later sendDocumentsDF request shares the same delegate pointing at
            ' OnsendDocumentsDFOperationCompleted.
            If (Me.sendDocumentsDFOperationCompleted Is Nothing) Then
                Me.sendDocumentsDFOperationCompleted = AddressOf Me.OnsendDocumentsDFOperationCompleted
            End If
            ' InvokeAsync returns at once without waiting for the server. When the request
            ' finishes, the cached callback is posted through the synchronization context captured
            ' at this call. userState travels with the request and comes back in the Completed
            ' event.
            Me.InvokeAsync("sendDocumentsDF", New Object() {token, fileName, file, hashFile, isLast}, Me.sendDocumentsDFOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeCompletedEventArgs.Results holds the same deserialized return values that the
        ''' blocking sendDocumentsDF reads, with the fatelwV1Return at index 0.
        ''' </summary>
        Private Sub OnsendDocumentsDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.sendDocumentsDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sendDocumentsDFCompleted(Me, New sendDocumentsDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the single-id operations, id is a String array, so one request can carry several
        ''' identifiers. It is sent as a SOAP-encoded array element named id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function getCodiStateDF(ByVal token As String, ByVal id() As String) As <System.Xml.Serialization.SoapElementAttribute("getCodiStateDFReturn")> fatelwV1Return
            ' The argument order token, id must match the parameter order of getCodiStateDF,
            ' because Invoke pairs values with parameters by position.
            Dim results() As Object = Me.Invoke("getCodiStateDF", New Object() {token, id})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        ''' <summary>
        ''' This forwards to the three-argument overload with no userState.
        ''' </summary>
        Public Overloads Sub getCodiStateDFAsync(ByVal token As String, ByVal id() As String)
            Me.getCodiStateDFAsync(token, id, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate is cached in getCodiStateDFOperationCompleted after the first call.
        ''' Clearing that field would only cause it to be rebuilt on the next call.
        ''' </summary>
        Public Overloads Sub getCodiStateDFAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.getCodiStateDFOperationCompleted Is Nothing) Then
                Me.getCodiStateDFOperationCompleted = AddressOf Me.OngetCodiStateDFOperationCompleted
            End If
            ' The operation name string must match the blocking method's name, because InvokeAsync
            ' reads the SOAP mapping from that method's attributes and signature.
            Me.InvokeAsync("getCodiStateDF", New Object() {token, id}, Me.getCodiStateDFOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCodiStateDFOperationCompleted(ByVal arg As Object)
            ' Without a handler attached, the completion, including any error, is dropped
            ' silently.
            If (Not (Me.getCodiStateDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCodiStateDFCompleted(Me, New getCodiStateDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This takes an array of ids like getCodiStateDF, but it targets a distinct server
        ''' operation and returns a part named getStateLIReturn.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function getStateLI(ByVal token As String, ByVal id() As String) As <System.Xml.Serialization.SoapElementAttribute("getStateLIReturn")> fatelwV1Return
            ' This blocks the calling thread for the whole round trip. Use getStateLIAsync where
            ' the caller must stay responsive.
            Dim results() As Object = Me.Invoke("getStateLI", New Object() {token, id})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub getStateLIAsync(ByVal token As String, ByVal id() As String)
            Me.getStateLIAsync(token, id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Async requests are tracked per userState, so a distinct state object lets CancelAsync
        ''' target this request alone.
        ''' </summary>
        Public Overloads Sub getStateLIAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.getStateLIOperationCompleted Is Nothing) Then
                Me.getStateLIOperationCompleted = AddressOf Me.OngetStateLIOperationCompleted
            End If
            Me.InvokeAsync("getStateLI", New Object() {token, id}, Me.getStateLIOperationCompleted, userState)
        End Sub
        
        Private Sub OngetStateLIOperationCompleted(ByVal arg As Object)
            ' The handler receives this proxy instance as sender, so one handler can serve several
            ' proxies.
            If (Not (Me.getStateLICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getStateLICompleted(Me, New getStateLICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here id is a single String rather than an array, so each call acts on one identifier.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function delDocumentLI(ByVal token As String, ByVal id As String) As <System.Xml.Serialization.SoapElementAttribute("delDocumentLIReturn")> fatelwV1Return
            ' The object array has two elements, matching the two parameters token and id in
            ' order.
            Dim results() As Object = Me.Invoke("delDocumentLI", New Object() {token, id})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub delDocumentLIAsync(ByVal token As String, ByVal id As String)
            Me.delDocumentLIAsync(token, id, Nothing)
        End Sub
        
        ''' <summary>
        ''' The arguments are packed in the same order as in delDocumentLI, so both paths send
        ''' identical requests.
        ''' </summary>
        Public Overloads Sub delDocumentLIAsync(ByVal token As String, ByVal id As String, ByVal userState As Object)
            If (Me.delDocumentLIOperationCompleted Is Nothing) Then
                Me.delDocumentLIOperationCompleted = AddressOf Me.OndelDocumentLIOperationCompleted
            End If
            Me.InvokeAsync("delDocumentLI", New Object() {token, id}, Me.delDocumentLIOperationCompleted, userState)
        End Sub
        
        Private Sub OndelDocumentLIOperationCompleted(ByVal arg As Object)
            ' The test and raise follow the same pattern as the other completion callbacks.
            If (Not (Me.delDocumentLICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent delDocumentLICompleted(Me, New delDocumentLICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The id array is sent under the element name id. The result comes back as the
        ''' getDocumentsLIReturn part and is mapped to fatelwV1Return.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function getDocumentsLI(ByVal token As String, ByVal id() As String) As <System.Xml.Serialization.SoapElementAttribute("getDocumentsLIReturn")> fatelwV1Return
            Dim results() As Object = Me.Invoke("getDocumentsLI", New Object() {token, id})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub getDocumentsLIAsync(ByVal token As String, ByVal id() As String)
            Me.getDocumentsLIAsync(token, id, Nothing)
        End Sub
        
        ''' <summary>
        ''' The shared callback field is filled only when it is Nothing, so concurrent first calls
        ''' at worst assign equivalent delegates.
        ''' </summary>
        Public Overloads Sub getDocumentsLIAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.getDocumentsLIOperationCompleted Is Nothing) Then
                Me.getDocumentsLIOperationCompleted = AddressOf Me.OngetDocumentsLIOperationCompleted
            End If
            Me.InvokeAsync("getDocumentsLI", New Object() {token, id}, Me.getDocumentsLIOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentsLIOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDocumentsLICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentsLICompleted(Me, New getDocumentsLICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This takes a single id. The file content, if any, can only come back inside the String
        ''' members of fatelwV1Return, because that is the only return type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function getDocumentFileLI(ByVal token As String, ByVal id As String) As <System.Xml.Serialization.SoapElementAttribute("getDocumentFileLIReturn")> fatelwV1Return
            Dim results() As Object = Me.Invoke("getDocumentFileLI", New Object() {token, id})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub getDocumentFileLIAsync(ByVal token As String, ByVal id As String)
            Me.getDocumentFileLIAsync(token, id, Nothing)
        End Sub
        
        ''' <summary>
        ''' This follows the same lazy-delegate and InvokeAsync steps as the other Async overloads.
        ''' </summary>
        Public Overloads Sub getDocumentFileLIAsync(ByVal token As String, ByVal id As String, ByVal userState As Object)
            If (Me.getDocumentFileLIOperationCompleted Is Nothing) Then
                Me.getDocumentFileLIOperationCompleted = AddressOf Me.OngetDocumentFileLIOperationCompleted
            End If
            Me.InvokeAsync("getDocumentFileLI", New Object() {token, id}, Me.getDocumentFileLIOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentFileLIOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDocumentFileLICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentFileLICompleted(Me, New getDocumentFileLICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here file is a String and is sent as text, unlike the upload operations where file is a
        ''' base64-encoded Byte array.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function getNotificationFileLI(ByVal token As String, ByVal id As String, ByVal file As String) As <System.Xml.Serialization.SoapElementAttribute("getNotificationFileLIReturn")> fatelwV1Return
            ' There are three arguments in declared order: token, id, file.
            Dim results() As Object = Me.Invoke("getNotificationFileLI", New Object() {token, id, file})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub getNotificationFileLIAsync(ByVal token As String, ByVal id As String, ByVal file As String)
            Me.getNotificationFileLIAsync(token, id, file, Nothing)
        End Sub
        
        ''' <summary>
        ''' The file parameter keeps the same name and position as in the blocking call, so the same
        ''' element is sent.
        ''' </summary>
        Public Overloads Sub getNotificationFileLIAsync(ByVal token As String, ByVal id As String, ByVal file As String, ByVal userState As Object)
            If (Me.getNotificationFileLIOperationCompleted Is Nothing) Then
                Me.getNotificationFileLIOperationCompleted = AddressOf Me.OngetNotificationFileLIOperationCompleted
            End If
            Me.InvokeAsync("getNotificationFileLI", New Object() {token, id, file}, Me.getNotificationFileLIOperationCompleted, userState)
        End Sub
        
        Private Sub OngetNotificationFileLIOperationCompleted(ByVal arg As Object)
            If (Not (Me.getNotificationFileLICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getNotificationFileLICompleted(Me, New getNotificationFileLICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This is distinct from getDocumentFileLI only by the operation name and return part name.
        ''' Confusing the two strings would call the other server operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function getDocumentFilesLI(ByVal token As String, ByVal id As String) As <System.Xml.Serialization.SoapElementAttribute("getDocumentFilesLIReturn")> fatelwV1Return
            Dim results() As Object = Me.Invoke("getDocumentFilesLI", New Object() {token, id})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub getDocumentFilesLIAsync(ByVal token As String, ByVal id As String)
            Me.getDocumentFilesLIAsync(token, id, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState defaults to Nothing when called through the two-argument overload.
        ''' </summary>
        Public Overloads Sub getDocumentFilesLIAsync(ByVal token As String, ByVal id As String, ByVal userState As Object)
            If (Me.getDocumentFilesLIOperationCompleted Is Nothing) Then
                Me.getDocumentFilesLIOperationCompleted = AddressOf Me.OngetDocumentFilesLIOperationCompleted
            End If
            Me.InvokeAsync("getDocumentFilesLI", New Object() {token, id}, Me.getDocumentFilesLIOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentFilesLIOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDocumentFilesLICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentFilesLICompleted(Me, New getDocumentFilesLICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This takes an array of ids, so one request covers several documents.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function valDocumentLI(ByVal token As String, ByVal id() As String) As <System.Xml.Serialization.SoapElementAttribute("valDocumentLIReturn")> fatelwV1Return
            Dim results() As Object = Me.Invoke("valDocumentLI", New Object() {token, id})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub valDocumentLIAsync(ByVal token As String, ByVal id() As String)
            Me.valDocumentLIAsync(token, id, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate for valDocumentLI is cached separately from the other operations, so each
        ''' Completed event only sees its own results.
        ''' </summary>
        Public Overloads Sub valDocumentLIAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.valDocumentLIOperationCompleted Is Nothing) Then
                Me.valDocumentLIOperationCompleted = AddressOf Me.OnvalDocumentLIOperationCompleted
            End If
            Me.InvokeAsync("valDocumentLI", New Object() {token, id}, Me.valDocumentLIOperationCompleted, userState)
        End Sub
        
        Private Sub OnvalDocumentLIOperationCompleted(ByVal arg As Object)
            If (Not (Me.valDocumentLICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent valDocumentLICompleted(Me, New valDocumentLICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Both Byte arrays carry DataType base64Binary, so each is written to the SOAP body as
        ''' base64 text. For example, a 3000-byte file becomes 4000 characters. The whole array must
        ''' be held in memory before sending.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function chkDocumentLI(ByVal token As String, ByVal fileName As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal file() As Byte, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal hashFile() As Byte) As <System.Xml.Serialization.SoapElementAttribute("chkDocumentLIReturn")> fatelwV1Return
            ' The four values are passed in order token, fileName, file, hashFile. Swapping file
            ' and hashFile would still serialize without error, but the server would receive them
            ' in each other's place.
            Dim results() As Object = Me.Invoke("chkDocumentLI", New Object() {token, fileName, file, hashFile})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub chkDocumentLIAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte)
            Me.chkDocumentLIAsync(token, fileName, file, hashFile, Nothing)
        End Sub
        
        ''' <summary>
        ''' Byte arrays passed here are serialized when the request is sent, so the caller should
        ''' not modify them while the call is pending.
        ''' </summary>
        Public Overloads Sub chkDocumentLIAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal userState As Object)
            If (Me.chkDocumentLIOperationCompleted Is Nothing) Then
                Me.chkDocumentLIOperationCompleted = AddressOf Me.OnchkDocumentLIOperationCompleted
            End If
            Me.InvokeAsync("chkDocumentLI", New Object() {token, fileName, file, hashFile}, Me.chkDocumentLIOperationCompleted, userState)
        End Sub
        
        Private Sub OnchkDocumentLIOperationCompleted(ByVal arg As Object)
            If (Not (Me.chkDocumentLICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent chkDocumentLICompleted(Me, New chkDocumentLICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' signService is a plain String passed through as given. The proxy applies no checks to it
        ''' or to the ids.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function signDocumentLI(ByVal token As String, ByVal id() As String, ByVal signService As String) As <System.Xml.Serialization.SoapElementAttribute("signDocumentLIReturn")> fatelwV1Return
            ' The three arguments are packed in declared order: token, id, signService.
            Dim results() As Object = Me.Invoke("signDocumentLI", New Object() {token, id, signService})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub signDocumentLIAsync(ByVal token As String, ByVal id() As String, ByVal signService As String)
            Me.signDocumentLIAsync(token, id, signService, Nothing)
        End Sub
        
        ''' <summary>
        ''' This shares its parameter list with signAndConfirmDocumentLIAsync, so only the operation
        ''' name string separates the two server operations.
        ''' </summary>
        Public Overloads Sub signDocumentLIAsync(ByVal token As String, ByVal id() As String, ByVal signService As String, ByVal userState As Object)
            If (Me.signDocumentLIOperationCompleted Is Nothing) Then
                Me.signDocumentLIOperationCompleted = AddressOf Me.OnsignDocumentLIOperationCompleted
            End If
            Me.InvokeAsync("signDocumentLI", New Object() {token, id, signService}, Me.signDocumentLIOperationCompleted, userState)
        End Sub
        
        Private Sub OnsignDocumentLIOperationCompleted(ByVal arg As Object)
            If (Not (Me.signDocumentLICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent signDocumentLICompleted(Me, New signDocumentLICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This takes the same parameters as signDocumentLI but targets a separate server operation
        ''' with its own return part name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function signAndConfirmDocumentLI(ByVal token As String, ByVal id() As String, ByVal signService As String) As <System.Xml.Serialization.SoapElementAttribute("signAndConfirmDocumentLIReturn")> fatelwV1Return
            Dim results() As Object = Me.Invoke("signAndConfirmDocumentLI", New Object() {token, id, signService})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub signAndConfirmDocumentLIAsync(ByVal token As String, ByVal id() As String, ByVal signService As String)
            Me.signAndConfirmDocumentLIAsync(token, id, signService, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is cached per operation in signAndConfirmDocumentLIOperationCompleted and
        ''' reused for every later call.
        ''' </summary>
        Public Overloads Sub signAndConfirmDocumentLIAsync(ByVal token As String, ByVal id() As String, ByVal signService As String, ByVal userState As Object)
            If (Me.signAndConfirmDocumentLIOperationCompleted Is Nothing) Then
                Me.signAndConfirmDocumentLIOperationCompleted = AddressOf Me.OnsignAndConfirmDocumentLIOperationCompleted
            End If
            Me.InvokeAsync("signAndConfirmDocumentLI", New Object() {token, id, signService}, Me.signAndConfirmDocumentLIOperationCompleted, userState)
        End Sub
        
        Private Sub OnsignAndConfirmDocumentLIOperationCompleted(ByVal arg As Object)
            If (Not (Me.signAndConfirmDocumentLICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent signAndConfirmDocumentLICompleted(Me, New signAndConfirmDocumentLICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This takes an array of ids, so several documents can be sent in one request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function confDocumentLI(ByVal token As String, ByVal id() As String) As <System.Xml.Serialization.SoapElementAttribute("confDocumentLIReturn")> fatelwV1Return
            Dim results() As Object = Me.Invoke("confDocumentLI", New Object() {token, id})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub confDocumentLIAsync(ByVal token As String, ByVal id() As String)
            Me.confDocumentLIAsync(token, id, Nothing)
        End Sub
        
        ''' <summary>
        ''' The arguments are packed in the same order as in confDocumentLI, so both paths send
        ''' identical requests.
        ''' </summary>
        Public Overloads Sub confDocumentLIAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.confDocumentLIOperationCompleted Is Nothing) Then
                Me.confDocumentLIOperationCompleted = AddressOf Me.OnconfDocumentLIOperationCompleted
            End If
            Me.InvokeAsync("confDocumentLI", New Object() {token, id}, Me.confDocumentLIOperationCompleted, userState)
        End Sub
        
        Private Sub OnconfDocumentLIOperationCompleted(ByVal arg As Object)
            If (Not (Me.confDocumentLICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent confDocumentLICompleted(Me, New confDocumentLICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four base64-encoded Byte arrays travel together with fileName and isLast, so this
        ''' request grows by about a third of the combined array sizes once encoded.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function sendDocumentLI(ByVal token As String, ByVal fileName As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal file() As Byte, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal hashFile() As Byte, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal descriptor() As Byte, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal hashDescriptor() As Byte, ByVal isLast As Boolean) As <System.Xml.Serialization.SoapElementAttribute("sendDocumentLIReturn")> fatelwV1Return
            ' There are seven arguments, in the exact order of the parameter list. A reorder here
            ' would map values to the wrong elements without any compile-time error, because the
            ' array is typed Object.
            Dim results() As Object = Me.Invoke("sendDocumentLI", New Object() {token, fileName, file, hashFile, descriptor, hashDescriptor, isLast})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub sendDocumentLIAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal descriptor() As Byte, ByVal hashDescriptor() As Byte, ByVal isLast As Boolean)
            Me.sendDocumentLIAsync(token, fileName, file, hashFile, descriptor, hashDescriptor, isLast, Nothing)
        End Sub
        
        ''' <summary>
        ''' This mirrors sendDocumentLI's argument order and adds userState for tracking and
        ''' cancelling.
        ''' </summary>
        Public Overloads Sub sendDocumentLIAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal descriptor() As Byte, ByVal hashDescriptor() As Byte, ByVal isLast As Boolean, ByVal userState As Object)
            If (Me.sendDocumentLIOperationCompleted Is Nothing) Then
                Me.sendDocumentLIOperationCompleted = AddressOf Me.OnsendDocumentLIOperationCompleted
            End If
            Me.InvokeAsync("sendDocumentLI", New Object() {token, fileName, file, hashFile, descriptor, hashDescriptor, isLast}, Me.sendDocumentLIOperationCompleted, userState)
        End Sub
        
        Private Sub OnsendDocumentLIOperationCompleted(ByVal arg As Object)
            If (Not (Me.sendDocumentLICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sendDocumentLICompleted(Me, New sendDocumentLICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This takes the same parameters as sendDocumentsDF, but the server operation name
        ''' differs, so each call reaches a different operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function sendDocumentsLI(ByVal token As String, ByVal fileName As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal file() As Byte, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal hashFile() As Byte, ByVal isLast As Boolean) As <System.Xml.Serialization.SoapElementAttribute("sendDocumentsLIReturn")> fatelwV1Return
            Dim results() As Object = Me.Invoke("sendDocumentsLI", New Object() {token, fileName, file, hashFile, isLast})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub sendDocumentsLIAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal isLast As Boolean)
            Me.sendDocumentsLIAsync(token, fileName, file, hashFile, isLast, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate is created once per proxy instance and then reused by every sendDocumentsLI
        ''' async call.
        ''' </summary>
        Public Overloads Sub sendDocumentsLIAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal isLast As Boolean, ByVal userState As Object)
            If (Me.sendDocumentsLIOperationCompleted Is Nothing) Then
                Me.sendDocumentsLIOperationCompleted = AddressOf Me.OnsendDocumentsLIOperationCompleted
            End If
            Me.InvokeAsync("sendDocumentsLI", New Object() {token, fileName, file, hashFile, isLast}, Me.sendDocumentsLIOperationCompleted, userState)
        End Sub
        
        Private Sub OnsendDocumentsLIOperationCompleted(ByVal arg As Object)
            If (Not (Me.sendDocumentsLICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sendDocumentsLICompleted(Me, New sendDocumentsLICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This takes an array of ids, matching getCodiStateDF, but the operation and return names
        ''' differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function getCodiStateLI(ByVal token As String, ByVal id() As String) As <System.Xml.Serialization.SoapElementAttribute("getCodiStateLIReturn")> fatelwV1Return
            Dim results() As Object = Me.Invoke("getCodiStateLI", New Object() {token, id})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub getCodiStateLIAsync(ByVal token As String, ByVal id() As String)
            Me.getCodiStateLIAsync(token, id, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is handed to InvokeAsync unchanged and is returned in
        ''' getCodiStateLICompletedEventArgs.
        ''' </summary>
        Public Overloads Sub getCodiStateLIAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.getCodiStateLIOperationCompleted Is Nothing) Then
                Me.getCodiStateLIOperationCompleted = AddressOf Me.OngetCodiStateLIOperationCompleted
            End If
            Me.InvokeAsync("getCodiStateLI", New Object() {token, id}, Me.getCodiStateLIOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCodiStateLIOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCodiStateLICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCodiStateLICompleted(Me, New getCodiStateLICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shadows hides the base member rather than overriding it, so the method that runs depends
        ''' on the declared type of the reference. Both paths end in the base implementation, which
        ''' cancels the pending call started with this userState.
        ''' </summary>
        Public Shadows Sub CancelAsync(ByVal userState As Object)
            MyBase.CancelAsync(userState)
        End Sub
        
        ''' <summary>
        ''' This returns True only for an absolute URL whose host is localhost, compared
        ''' case-insensitively, and whose port is 1024 or above.
        ''' </summary>
        Private Function IsLocalFileSystemWebService(ByVal url As String) As Boolean
            ' Nothing, or the String.Empty instance itself, returns False before any parsing.
            If ((url Is Nothing)  _
                        OrElse (url Is String.Empty)) Then
                Return false
            End If
            ' The Uri constructor throws UriFormatException for a relative or malformed URL, so
            ' such input never reaches the checks below.
            Dim wsUri As System.Uri = New System.Uri(url)
            If ((wsUri.Port >= 1024)  _
                        AndAlso (String.Compare(wsUri.Host, "localHost", System.StringComparison.OrdinalIgnoreCase) = 0)) Then
                Return true
            End If
            Return false
        End Function
    End Class
    
    ''' <summary>
    ''' Serializable and SoapTypeAttribute let the XML serializer map this class to the SOAP-encoded
    ''' type in the service namespace. DebuggerStepThrough makes the debugger step over its members.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Xml", "4.8.3752.0"),  _
     System.SerializableAttribute(),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Xml.Serialization.SoapTypeAttribute(Namespace:="urn:ws.fatelw.valnotia.it")>  _
    Public Class fatelwV1Return
        
        ''' <summary>
        ''' The backing field for code is a value type, so it stays 0 when the response omits the
        ''' element. A missing code cannot be told apart from a zero code.
        ''' </summary>
        Private codeField As Integer
        
        ''' <summary>
        ''' The backing field for message can be Nothing, because the message property is marked
        ''' nullable.
        ''' </summary>
        Private messageField As String
        
        Private responseField As String
        
        Private tokenField As String
        
        ''' <summary>
        ''' This is a plain property over codeField and has no validation.
        ''' </summary>
        Public Property code() As Integer
            Get
                Return Me.codeField
            End Get
            Set
                Me.codeField = value
            End Set
        End Property
        
        ''' <summary>
        ''' With IsNullable set, a Nothing value is written as an element marked xsi:nil instead of
        ''' being omitted, and a nil element reads back as Nothing.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property message() As String
            Get
                Return Me.messageField
            End Get
            Set
                Me.messageField = value
            End Set
        End Property
        
        ''' <summary>
        ''' response is also nullable, so callers must check it for Nothing before use.
        ''' </summary>
        <System.Xml.Serialization.SoapElementAttribute(IsNullable:=true)>  _
        Public Property response() As String
            Get
                Return Me.responseField
            End Get
            Set
                Me.responseField = value
            End Set
        End Property
        
        ''' <summary>
        ''' token is part of every result and is nullable like message and response. The class only
        ''' stores it and never checks or changes it.
        ''' </summary>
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
    
End Namespace
