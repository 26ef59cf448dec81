' Lets a .NET program call operations of a SOAP RPC web service over HTTP, sending tokens, ids,
' date strings and file bytes and getting back a fatelwV1Return each time. Every blocking function
' packs its arguments into an object array in declared order, passes it to Invoke with the
' operation name, and casts the first reply element to fatelwV1Return. The fullest asynchronous
' overload of each operation starts InvokeAsync with a callback delegate. That delegate is created
' on first use and kept in a field, and it raises the matching Completed event. Callers must
' subscribe to that event before starting a call, because a completion with no subscriber is
' discarded. The operation name strings must match the attributed synchronous functions, since the
' framework reads their SOAP metadata by name.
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
        ''' Starts the sendDocuments operation without blocking and returns at once. userState comes
        ''' back untouched in the completed event args, so a caller running several sends can match
        ''' each completion to its call. Failures never throw from here; they arrive later in the
        ''' event's Error.
        ''' </summary>
        Public Overloads Sub sendDocumentsAsync1(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal isLast As Boolean, ByVal userState As Object)
            ' The callback delegate is created on the first asynchronous sendDocuments call and
            ' kept in the field, so later calls reuse the same instance.
            If (Me.sendDocumentsOperationCompleted Is Nothing) Then
                Me.sendDocumentsOperationCompleted = AddressOf Me.OnsendDocumentsOperationCompleted
            End If
            ' InvokeAsync takes the request layout from the attributed function whose name equals
            ' this string, so the five values must follow that function's parameter order. The
            ' bytes, hash and isLast flag are forwarded exactly as given; nothing is computed or
            ' split here.
            Me.InvokeAsync("sendDocuments", New Object() {token, fileName, file, hashFile, isLast}, Me.sendDocumentsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished request and is posted through the synchronization context
        ''' captured when InvokeAsync was called. A call started on a UI thread therefore completes
        ''' back on that thread.
        ''' </summary>
        Private Sub OnsendDocumentsOperationCompleted(ByVal arg As Object)
            ' Tests the hidden backing field that VB generates for the sendDocumentsCompleted
            ' event. With no subscriber the result, including any error, is dropped without a
            ' trace.
            If (Not (Me.sendDocumentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error carries a transport failure or SOAP fault, and Cancelled is set after
                ' CancelAsync is called with the same userState. A handler must check both before
                ' trusting Results.
                RaiseEvent sendDocumentsCompleted(Me, New sendDocumentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RPC style sends each parameter as an element named after the VB parameter, inside a
        ''' wrapper qualified by the given namespace. Renaming token or fileName therefore changes
        ''' the message the server receives, even though callers still compile.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function getEsitoImport(ByVal token As String, ByVal fileName As String) As <System.Xml.Serialization.SoapElementAttribute("getEsitoImportReturn")> fatelwV1Return
            ' Invoke blocks until the reply is parsed. A SOAP fault is thrown here as
            ' SoapException and a transport failure as WebException, so no value is returned in
            ' those cases.
            Dim results() As Object = Me.Invoke("getEsitoImport", New Object() {token, fileName})
            ' Element 0 is the decoded getEsitoImportReturn value; later elements would hold out
            ' parameters, which this operation lacks. If the decoded value is Nothing, CType
            ' passes Nothing through instead of failing, so callers should test for it.
            Return CType(results(0),fatelwV1Return)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, so completions of several pending calls made this way carry
        ''' no state that tells them apart.
        ''' </summary>
        Public Overloads Sub getEsitoImportAsync(ByVal token As String, ByVal fileName As String)
            Me.getEsitoImportAsync(token, fileName, Nothing)
        End Sub
        
        Public Overloads Sub getEsitoImportAsync(ByVal token As String, ByVal fileName As String, ByVal userState As Object)
            ' Both getEsitoImportAsync overloads arrive here, so they share this single callback
            ' field.
            If (Me.getEsitoImportOperationCompleted Is Nothing) Then
                Me.getEsitoImportOperationCompleted = AddressOf Me.OngetEsitoImportOperationCompleted
            End If
            ' The array must match getEsitoImport's parameters in count and order, because values
            ' are paired with that function's parameter names by position. For example,
            ' getEsitoImportAsync("t", "n1") sends token="t" and fileName="n1".
            Me.InvokeAsync("getEsitoImport", New Object() {token, fileName}, Me.getEsitoImportOperationCompleted, userState)
        End Sub
        
        Private Sub OngetEsitoImportOperationCompleted(ByVal arg As Object)
            If (Not (Me.getEsitoImportCompletedEvent) Is Nothing) Then
                ' The cast is unchecked because the framework hands this callback an
                ' InvokeCompletedEventArgs. Calling the handler directly with any other object
                ' would throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A new args object is built for each completion around the decoded Results array.
                ' Its element 0 is the value the blocking getEsitoImport would cast and return.
                RaiseEvent getEsitoImportCompleted(Me, New getEsitoImportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' id is a string array, sent as one SOAP-encoded array element. The proxy forwards Nothing
        ''' or an empty array unchanged and does not check its length or contents.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function exportZipFA(ByVal token As String, ByVal id() As String) As <System.Xml.Serialization.SoapElementAttribute("exportZipFAReturn")> fatelwV1Return
            ' For example, exportZipFA("t", {"A", "B"}) builds the request {"t", {"A", "B"}}. That
            ' is two elements, the second being the whole id array rather than its items spread
            ' out.
            Dim results() As Object = Me.Invoke("exportZipFA", New Object() {token, id})
            ' The function returns the fatelwV1Return exactly as decoded, without looking inside
            ' it; any status it carries is for the caller to check.
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub exportZipFAAsync(ByVal token As String, ByVal id() As String)
            Me.exportZipFAAsync(token, id, Nothing)
        End Sub
        
        Public Overloads Sub exportZipFAAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            ' As with every operation here, one callback delegate is created on first use and
            ' kept; nothing in this class resets the field.
            If (Me.exportZipFAOperationCompleted Is Nothing) Then
                Me.exportZipFAOperationCompleted = AddressOf Me.OnexportZipFAOperationCompleted
            End If
            ' The request array holds a reference to id, not a copy, and the message is written
            ' after this method returns. Changing id's items before exportZipFACompleted fires can
            ' therefore change what is sent.
            Me.InvokeAsync("exportZipFA", New Object() {token, id}, Me.exportZipFAOperationCompleted, userState)
        End Sub
        
        Private Sub OnexportZipFAOperationCompleted(ByVal arg As Object)
            If (Not (Me.exportZipFACompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive this proxy as sender, so one handler can serve several proxy
                ' instances and still tell which one finished.
                RaiseEvent exportZipFACompleted(Me, New exportZipFACompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shares the token-and-id-array signature with exportZipFA, getStateFP and getDocumentsFP;
        ''' only the operation name and return element differ. A wrong name string here would call a
        ''' different remote operation with the same arguments and raise no error.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function getCodiState(ByVal token As String, ByVal id() As String) As <System.Xml.Serialization.SoapElementAttribute("getCodiStateReturn")> fatelwV1Return
            ' The token is an ordinary body parameter, not a SOAP header or stored property, so
            ' every call must pass it explicitly.
            Dim results() As Object = Me.Invoke("getCodiState", New Object() {token, id})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub getCodiStateAsync(ByVal token As String, ByVal id() As String)
            Me.getCodiStateAsync(token, id, Nothing)
        End Sub
        
        Public Overloads Sub getCodiStateAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.getCodiStateOperationCompleted Is Nothing) Then
                Me.getCodiStateOperationCompleted = AddressOf Me.OngetCodiStateOperationCompleted
            End If
            ' The string "getCodiState" names both the remote operation and the local function
            ' whose metadata shapes the request.
            Me.InvokeAsync("getCodiState", New Object() {token, id}, Me.getCodiStateOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCodiStateOperationCompleted(ByVal arg As Object)
            If (Not (Me.getCodiStateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' getCodiStateCompleted is raised for every finished call, whether it succeeded,
                ' failed or was cancelled.
                RaiseEvent getCodiStateCompleted(Me, New getCodiStateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same argument shape as getCodiState; on the wire the two differ only by operation and
        ''' return element names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function getStateFP(ByVal token As String, ByVal id() As String) As <System.Xml.Serialization.SoapElementAttribute("getStateFPReturn")> fatelwV1Return
            ' With id = {"1"}, the request carries the token and a one-item string array, and
            ' results(0) holds the single fatelwV1Return of the reply.
            Dim results() As Object = Me.Invoke("getStateFP", New Object() {token, id})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub getStateFPAsync(ByVal token As String, ByVal id() As String)
            Me.getStateFPAsync(token, id, Nothing)
        End Sub
        
        Public Overloads Sub getStateFPAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.getStateFPOperationCompleted Is Nothing) Then
                Me.getStateFPOperationCompleted = AddressOf Me.OngetStateFPOperationCompleted
            End If
            Me.InvokeAsync("getStateFP", New Object() {token, id}, Me.getStateFPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Like each completion handler here, it only forwards; any processing of the returned
        ''' fatelwV1Return belongs in the subscriber.
        ''' </summary>
        Private Sub OngetStateFPOperationCompleted(ByVal arg As Object)
            If (Not (Me.getStateFPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getStateFPCompleted(Me, New getStateFPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fourth operation with the token-and-id-array shape. Its async pair differs from
        ''' getStateFPAsync only in the name string and the event it raises.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function getDocumentsFP(ByVal token As String, ByVal id() As String) As <System.Xml.Serialization.SoapElementAttribute("getDocumentsFPReturn")> fatelwV1Return
            Dim results() As Object = Me.Invoke("getDocumentsFP", New Object() {token, id})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub getDocumentsFPAsync(ByVal token As String, ByVal id() As String)
            Me.getDocumentsFPAsync(token, id, Nothing)
        End Sub
        
        Public Overloads Sub getDocumentsFPAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.getDocumentsFPOperationCompleted Is Nothing) Then
                Me.getDocumentsFPOperationCompleted = AddressOf Me.OngetDocumentsFPOperationCompleted
            End If
            Me.InvokeAsync("getDocumentsFP", New Object() {token, id}, Me.getDocumentsFPOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentsFPOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDocumentsFPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentsFPCompleted(Me, New getDocumentsFPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a single id string rather than an array, plus idUserExt and the unsignP7M flag.
        ''' getDocumentFilesFP and getDocumentFilesAttachFP share this exact signature, so the
        ''' operation name string alone decides which call is made.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function getDocumentFileFP(ByVal token As String, ByVal id As String, ByVal idUserExt As String, ByVal unsignP7M As Boolean) As <System.Xml.Serialization.SoapElementAttribute("getDocumentFileFPReturn")> fatelwV1Return
            ' For example, getDocumentFileFP("t", "42", "u", True) sends {"t", "42", "u", True},
            ' with the Boolean encoded as a SOAP boolean. The returned content is passed back
            ' untouched.
            Dim results() As Object = Me.Invoke("getDocumentFileFP", New Object() {token, id, idUserExt, unsignP7M})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub getDocumentFileFPAsync(ByVal token As String, ByVal id As String, ByVal idUserExt As String, ByVal unsignP7M As Boolean)
            Me.getDocumentFileFPAsync(token, id, idUserExt, unsignP7M, Nothing)
        End Sub
        
        Public Overloads Sub getDocumentFileFPAsync(ByVal token As String, ByVal id As String, ByVal idUserExt As String, ByVal unsignP7M As Boolean, ByVal userState As Object)
            If (Me.getDocumentFileFPOperationCompleted Is Nothing) Then
                Me.getDocumentFileFPOperationCompleted = AddressOf Me.OngetDocumentFileFPOperationCompleted
            End If
            ' Keep this four-value array in step with the synchronous signature. A mismatch in
            ' count or order would send values under the wrong names or fail serialization.
            Me.InvokeAsync("getDocumentFileFP", New Object() {token, id, idUserExt, unsignP7M}, Me.getDocumentFileFPOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentFileFPOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDocumentFileFPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentFileFPCompleted(Me, New getDocumentFileFPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The name differs from getDocumentFileFP only by the plural "Files". Mixing up the two
        ''' strings still compiles and calls the other remote operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function getDocumentFilesFP(ByVal token As String, ByVal id As String, ByVal idUserExt As String, ByVal unsignP7M As Boolean) As <System.Xml.Serialization.SoapElementAttribute("getDocumentFilesFPReturn")> fatelwV1Return
            Dim results() As Object = Me.Invoke("getDocumentFilesFP", New Object() {token, id, idUserExt, unsignP7M})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub getDocumentFilesFPAsync(ByVal token As String, ByVal id As String, ByVal idUserExt As String, ByVal unsignP7M As Boolean)
            Me.getDocumentFilesFPAsync(token, id, idUserExt, unsignP7M, Nothing)
        End Sub
        
        Public Overloads Sub getDocumentFilesFPAsync(ByVal token As String, ByVal id As String, ByVal idUserExt As String, ByVal unsignP7M As Boolean, ByVal userState As Object)
            If (Me.getDocumentFilesFPOperationCompleted Is Nothing) Then
                Me.getDocumentFilesFPOperationCompleted = AddressOf Me.OngetDocumentFilesFPOperationCompleted
            End If
            Me.InvokeAsync("getDocumentFilesFP", New Object() {token, id, idUserExt, unsignP7M}, Me.getDocumentFilesFPOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentFilesFPOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDocumentFilesFPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentFilesFPCompleted(Me, New getDocumentFilesFPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function getDocumentFilesAttachFP(ByVal token As String, ByVal id As String, ByVal idUserExt As String, ByVal unsignP7M As Boolean) As <System.Xml.Serialization.SoapElementAttribute("getDocumentFilesAttachFPReturn")> fatelwV1Return
            ' The reply is read from element 0 and cast like the others, so this call also yields
            ' one fatelwV1Return.
            Dim results() As Object = Me.Invoke("getDocumentFilesAttachFP", New Object() {token, id, idUserExt, unsignP7M})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub getDocumentFilesAttachFPAsync(ByVal token As String, ByVal id As String, ByVal idUserExt As String, ByVal unsignP7M As Boolean)
            Me.getDocumentFilesAttachFPAsync(token, id, idUserExt, unsignP7M, Nothing)
        End Sub
        
        Public Overloads Sub getDocumentFilesAttachFPAsync(ByVal token As String, ByVal id As String, ByVal idUserExt As String, ByVal unsignP7M As Boolean, ByVal userState As Object)
            If (Me.getDocumentFilesAttachFPOperationCompleted Is Nothing) Then
                Me.getDocumentFilesAttachFPOperationCompleted = AddressOf Me.OngetDocumentFilesAttachFPOperationCompleted
            End If
            Me.InvokeAsync("getDocumentFilesAttachFP", New Object() {token, id, idUserExt, unsignP7M}, Me.getDocumentFilesAttachFPOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentFilesAttachFPOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDocumentFilesAttachFPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentFilesAttachFPCompleted(Me, New getDocumentFilesAttachFPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' dateFrom and dateTo are plain strings sent unparsed; the proxy checks neither their
        ''' format nor that the range is ordered. allDocuments is forwarded as a separate boolean
        ''' beside them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function getDocumentsListFP(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFrom As String, ByVal dateTo As String, ByVal idCessionario As String) As <System.Xml.Serialization.SoapElementAttribute("getDocumentsListFPReturn")> fatelwV1Return
            ' For example, getDocumentsListFP("t", False, "a", "b", "c") sends exactly those five
            ' values in the order token, allDocuments, dateFrom, dateTo, idCessionario.
            Dim results() As Object = Me.Invoke("getDocumentsListFP", New Object() {token, allDocuments, dateFrom, dateTo, idCessionario})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub getDocumentsListFPAsync(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFrom As String, ByVal dateTo As String, ByVal idCessionario As String)
            Me.getDocumentsListFPAsync(token, allDocuments, dateFrom, dateTo, idCessionario, Nothing)
        End Sub
        
        Public Overloads Sub getDocumentsListFPAsync(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFrom As String, ByVal dateTo As String, ByVal idCessionario As String, ByVal userState As Object)
            If (Me.getDocumentsListFPOperationCompleted Is Nothing) Then
                Me.getDocumentsListFPOperationCompleted = AddressOf Me.OngetDocumentsListFPOperationCompleted
            End If
            Me.InvokeAsync("getDocumentsListFP", New Object() {token, allDocuments, dateFrom, dateTo, idCessionario}, Me.getDocumentsListFPOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentsListFPOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDocumentsListFPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentsListFPCompleted(Me, New getDocumentsListFPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Extends getDocumentsListFP by adding codiceDestinatario as a sixth value at the end, so
        ''' the first five positions keep the same meaning.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function getDocumentsListFPCD(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFrom As String, ByVal dateTo As String, ByVal idCessionario As String, ByVal codiceDestinatario As String) As <System.Xml.Serialization.SoapElementAttribute("getDocumentsListFPCDReturn")> fatelwV1Return
            Dim results() As Object = Me.Invoke("getDocumentsListFPCD", New Object() {token, allDocuments, dateFrom, dateTo, idCessionario, codiceDestinatario})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub getDocumentsListFPCDAsync(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFrom As String, ByVal dateTo As String, ByVal idCessionario As String, ByVal codiceDestinatario As String)
            Me.getDocumentsListFPCDAsync(token, allDocuments, dateFrom, dateTo, idCessionario, codiceDestinatario, Nothing)
        End Sub
        
        Public Overloads Sub getDocumentsListFPCDAsync(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFrom As String, ByVal dateTo As String, ByVal idCessionario As String, ByVal codiceDestinatario As String, ByVal userState As Object)
            If (Me.getDocumentsListFPCDOperationCompleted Is Nothing) Then
                Me.getDocumentsListFPCDOperationCompleted = AddressOf Me.OngetDocumentsListFPCDOperationCompleted
            End If
            Me.InvokeAsync("getDocumentsListFPCD", New Object() {token, allDocuments, dateFrom, dateTo, idCessionario, codiceDestinatario}, Me.getDocumentsListFPCDOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentsListFPCDOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDocumentsListFPCDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentsListFPCDCompleted(Me, New getDocumentsListFPCDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same six positions as getDocumentsListFPCD, but the date parameters are named
        ''' dateFromhms and dateTohms. Under RPC style those names become the request's element
        ''' names, so the two list variants cannot be merged by renaming alone.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function getDocumentsListFPHMS(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFromhms As String, ByVal dateTohms As String, ByVal idCessionario As String, ByVal codiceDestinatario As String) As <System.Xml.Serialization.SoapElementAttribute("getDocumentsListFPHMSReturn")> fatelwV1Return
            Dim results() As Object = Me.Invoke("getDocumentsListFPHMS", New Object() {token, allDocuments, dateFromhms, dateTohms, idCessionario, codiceDestinatario})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub getDocumentsListFPHMSAsync(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFromhms As String, ByVal dateTohms As String, ByVal idCessionario As String, ByVal codiceDestinatario As String)
            Me.getDocumentsListFPHMSAsync(token, allDocuments, dateFromhms, dateTohms, idCessionario, codiceDestinatario, Nothing)
        End Sub
        
        Public Overloads Sub getDocumentsListFPHMSAsync(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFromhms As String, ByVal dateTohms As String, ByVal idCessionario As String, ByVal codiceDestinatario As String, ByVal userState As Object)
            If (Me.getDocumentsListFPHMSOperationCompleted Is Nothing) Then
                Me.getDocumentsListFPHMSOperationCompleted = AddressOf Me.OngetDocumentsListFPHMSOperationCompleted
            End If
            Me.InvokeAsync("getDocumentsListFPHMS", New Object() {token, allDocuments, dateFromhms, dateTohms, idCessionario, codiceDestinatario}, Me.getDocumentsListFPHMSOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentsListFPHMSOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDocumentsListFPHMSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentsListFPHMSCompleted(Me, New getDocumentsListFPHMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Here file is a String, not a byte array, and sits third, before idUserExt, giving the
        ''' request {token, id, file, idUserExt}.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function getNotificationFileFP(ByVal token As String, ByVal id As String, ByVal file As String, ByVal idUserExt As String) As <System.Xml.Serialization.SoapElementAttribute("getNotificationFileFPReturn")> fatelwV1Return
            Dim results() As Object = Me.Invoke("getNotificationFileFP", New Object() {token, id, file, idUserExt})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub getNotificationFileFPAsync(ByVal token As String, ByVal id As String, ByVal file As String, ByVal idUserExt As String)
            Me.getNotificationFileFPAsync(token, id, file, idUserExt, Nothing)
        End Sub
        
        Public Overloads Sub getNotificationFileFPAsync(ByVal token As String, ByVal id As String, ByVal file As String, ByVal idUserExt As String, ByVal userState As Object)
            If (Me.getNotificationFileFPOperationCompleted Is Nothing) Then
                Me.getNotificationFileFPOperationCompleted = AddressOf Me.OngetNotificationFileFPOperationCompleted
            End If
            Me.InvokeAsync("getNotificationFileFP", New Object() {token, id, file, idUserExt}, Me.getNotificationFileFPOperationCompleted, userState)
        End Sub
        
        Private Sub OngetNotificationFileFPOperationCompleted(ByVal arg As Object)
            If (Not (Me.getNotificationFileFPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getNotificationFileFPCompleted(Me, New getNotificationFileFPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Combines an id array with three single strings. None of them is validated, so an empty
        ''' id array or a Nothing motivo is forwarded as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function genNotifyFP(ByVal token As String, ByVal id() As String, ByVal tipoNotifica As String, ByVal motivo As String, ByVal idCessionario As String) As <System.Xml.Serialization.SoapElementAttribute("genNotifyFPReturn")> fatelwV1Return
            Dim results() As Object = Me.Invoke("genNotifyFP", New Object() {token, id, tipoNotifica, motivo, idCessionario})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub genNotifyFPAsync(ByVal token As String, ByVal id() As String, ByVal tipoNotifica As String, ByVal motivo As String, ByVal idCessionario As String)
            Me.genNotifyFPAsync(token, id, tipoNotifica, motivo, idCessionario, Nothing)
        End Sub
        
        Public Overloads Sub genNotifyFPAsync(ByVal token As String, ByVal id() As String, ByVal tipoNotifica As String, ByVal motivo As String, ByVal idCessionario As String, ByVal userState As Object)
            If (Me.genNotifyFPOperationCompleted Is Nothing) Then
                Me.genNotifyFPOperationCompleted = AddressOf Me.OngenNotifyFPOperationCompleted
            End If
            Me.InvokeAsync("genNotifyFP", New Object() {token, id, tipoNotifica, motivo, idCessionario}, Me.genNotifyFPOperationCompleted, userState)
        End Sub
        
        Private Sub OngenNotifyFPOperationCompleted(ByVal arg As Object)
            If (Not (Me.genNotifyFPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent genNotifyFPCompleted(Me, New genNotifyFPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' position is an Integer sent as a SOAP int with no range check here, so negative or
        ''' out-of-range values are left to the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function getFatturaFile(ByVal token As String, ByVal id As String, ByVal position As Integer) As <System.Xml.Serialization.SoapElementAttribute("getFatturaFileReturn")> fatelwV1Return
            ' For example, getFatturaFile("t", "7", 0) builds {"t", "7", 0}, with the Integer
            ' boxed into the Object array.
            Dim results() As Object = Me.Invoke("getFatturaFile", New Object() {token, id, position})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub getFatturaFileAsync(ByVal token As String, ByVal id As String, ByVal position As Integer)
            Me.getFatturaFileAsync(token, id, position, Nothing)
        End Sub
        
        Public Overloads Sub getFatturaFileAsync(ByVal token As String, ByVal id As String, ByVal position As Integer, ByVal userState As Object)
            If (Me.getFatturaFileOperationCompleted Is Nothing) Then
                Me.getFatturaFileOperationCompleted = AddressOf Me.OngetFatturaFileOperationCompleted
            End If
            Me.InvokeAsync("getFatturaFile", New Object() {token, id, position}, Me.getFatturaFileOperationCompleted, userState)
        End Sub
        
        Private Sub OngetFatturaFileOperationCompleted(ByVal arg As Object)
            If (Not (Me.getFatturaFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getFatturaFileCompleted(Me, New getFatturaFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The base64Binary attributes make the four byte arrays travel as base64 text. The Async
        ''' overloads below lack these attributes but encode the same way, because InvokeAsync uses
        ''' this function's metadata through the name string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function sendDocumentFP(ByVal token As String, ByVal fileName As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal file() As Byte, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal hashFile() As Byte, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal descriptor() As Byte, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal hashDescriptor() As Byte, ByVal isLast As Boolean, ByVal stato As String) As <System.Xml.Serialization.SoapElementAttribute("sendDocumentFPReturn")> fatelwV1Return
            ' Eight values in this exact order: token, fileName, file, hashFile, descriptor,
            ' hashDescriptor, isLast, stato. The hashes are sent as supplied; nothing here
            ' computes them or compares them with file or descriptor.
            Dim results() As Object = Me.Invoke("sendDocumentFP", New Object() {token, fileName, file, hashFile, descriptor, hashDescriptor, isLast, stato})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub sendDocumentFPAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal descriptor() As Byte, ByVal hashDescriptor() As Byte, ByVal isLast As Boolean, ByVal stato As String)
            Me.sendDocumentFPAsync(token, fileName, file, hashFile, descriptor, hashDescriptor, isLast, stato, Nothing)
        End Sub
        
        Public Overloads Sub sendDocumentFPAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal descriptor() As Byte, ByVal hashDescriptor() As Byte, ByVal isLast As Boolean, ByVal stato As String, ByVal userState As Object)
            If (Me.sendDocumentFPOperationCompleted Is Nothing) Then
                Me.sendDocumentFPOperationCompleted = AddressOf Me.OnsendDocumentFPOperationCompleted
            End If
            Me.InvokeAsync("sendDocumentFP", New Object() {token, fileName, file, hashFile, descriptor, hashDescriptor, isLast, stato}, Me.sendDocumentFPOperationCompleted, userState)
        End Sub
        
        Private Sub OnsendDocumentFPOperationCompleted(ByVal arg As Object)
            If (Not (Me.sendDocumentFPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sendDocumentFPCompleted(Me, New sendDocumentFPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Carries the same five values that sendDocumentsAsync1 sends for sendDocuments, plus a
        ''' trailing stato string. Unlike sendDocumentFP, it has no descriptor arrays.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function sendDocumentsFP(ByVal token As String, ByVal fileName As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal file() As Byte, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal hashFile() As Byte, ByVal isLast As Boolean, ByVal stato As String) As <System.Xml.Serialization.SoapElementAttribute("sendDocumentsFPReturn")> fatelwV1Return
            ' isLast is only forwarded, and the proxy keeps no state between sendDocumentsFP
            ' calls. Any sequence of calls ending with isLast set to True has to be driven by the
            ' caller.
            Dim results() As Object = Me.Invoke("sendDocumentsFP", New Object() {token, fileName, file, hashFile, isLast, stato})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub sendDocumentsFPAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal isLast As Boolean, ByVal stato As String)
            Me.sendDocumentsFPAsync(token, fileName, file, hashFile, isLast, stato, Nothing)
        End Sub
        
        Public Overloads Sub sendDocumentsFPAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal isLast As Boolean, ByVal stato As String, ByVal userState As Object)
            If (Me.sendDocumentsFPOperationCompleted Is Nothing) Then
                Me.sendDocumentsFPOperationCompleted = AddressOf Me.OnsendDocumentsFPOperationCompleted
            End If
            ' The six values follow the synchronous signature, with stato last. The byte arrays
            ' are encoded as base64 by that function's attributes.
            Me.InvokeAsync("sendDocumentsFP", New Object() {token, fileName, file, hashFile, isLast, stato}, Me.sendDocumentsFPOperationCompleted, userState)
        End Sub
        
        Private Sub OnsendDocumentsFPOperationCompleted(ByVal arg As Object)
            If (Not (Me.sendDocumentsFPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' sendDocumentsFPCompleted is raised even for failed or cancelled sends, so a
                ' handler must read Error and Cancelled before acting on the result.
                RaiseEvent sendDocumentsFPCompleted(Me, New sendDocumentsFPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
