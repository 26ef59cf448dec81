Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSValnotia1
    
    Partial Public Class fatelwV1Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Every operation uses RPC encoding with an empty SOAPAction, so the service tells calls
        ''' apart only by element name and namespace. The name passed to Invoke must equal this
        ''' method's name, because the framework finds the message description by that name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function exportZipFP(ByVal token As String, ByVal id() As String) As <System.Xml.Serialization.SoapElementAttribute("exportZipFPReturn")> fatelwV1Return
            ' Values are serialized by position, so this array must follow the declared parameter
            ' order exactly. A transport failure raises WebException, and a server fault raises
            ' SoapException; neither is caught here.
            Dim results() As Object = Me.Invoke("exportZipFP", New Object() {token, id})
            ' Invoke returns the return value first, then any out parameters, and this operation
            ' has none. If the response carries no return value, CType of Nothing gives Nothing
            ' rather than throwing, so callers must check for Nothing.
            Return CType(results(0),fatelwV1Return)
        End Function
        
        ''' <summary>
        ''' With a Nothing state, completions of overlapping calls cannot be told apart, and
        ''' CancelAsync cannot target this one call.
        ''' </summary>
        Public Overloads Sub exportZipFPAsync(ByVal token As String, ByVal id() As String)
            ' Forwards to the overload below with a Nothing state, so the delegate setup and the
            ' InvokeAsync call live in one place. A change to how exportZipFP is started belongs
            ' in that overload, not here.
            Me.exportZipFPAsync(token, id, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState given here is the object that CancelAsync takes to stop this one call, and
        ''' the completed event hands the same object back. A caller that may need either should
        ''' keep its own reference to it.
        ''' </summary>
        Public Overloads Sub exportZipFPAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            ' The completion delegate is created on first use and then reused by every later async
            ' call of this operation.
            If (Me.exportZipFPOperationCompleted Is Nothing) Then
                ' Every value ever stored in this field points at the same private handler. If two
                ' threads both see Nothing and assign, the later write leaves completion going to
                ' the same place.
                Me.exportZipFPOperationCompleted = AddressOf Me.OnexportZipFPOperationCompleted
            End If
            ' InvokeAsync captures the synchronization context current at this point. Started from
            ' a Windows Forms UI thread, the completed event is raised on that thread. Reusing a
            ' userState that belongs to a call still pending makes InvokeAsync throw
            ' InvalidOperationException.
            Me.InvokeAsync("exportZipFP", New Object() {token, id}, Me.exportZipFPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished async call, whether it succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnexportZipFPOperationCompleted(ByVal arg As Object)
            ' VB backs each event with a hidden field named after it plus "Event". With no
            ' subscriber, the outcome of the call is dropped without notice, including any error.
            If (Not (Me.exportZipFPCompletedEvent) Is Nothing) Then
                ' InvokeAsync always passes an InvokeCompletedEventArgs here, so this cast cannot
                ' fail.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded as received. When either is set, Results hold
                ' no return value, so handlers check those two first.
                RaiseEvent exportZipFPCompleted(Me, New exportZipFPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes an array of ids, so one round trip covers several documents.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function getCodiStateFP(ByVal token As String, ByVal id() As String) As <System.Xml.Serialization.SoapElementAttribute("getCodiStateFPReturn")> fatelwV1Return
            ' A Nothing array and an empty array are both sent as they are. No check is made here.
            Dim results() As Object = Me.Invoke("getCodiStateFP", New Object() {token, id})
            ' None of the operations in this class has a ByRef parameter, so Invoke returns a
            ' one-element array and index 0 holds the whole answer.
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub getCodiStateFPAsync(ByVal token As String, ByVal id() As String)
            Me.getCodiStateFPAsync(token, id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same shape as the exportZipFP pair. Both the Invoke and InvokeAsync calls find this
        ''' operation's message description by the name string, so that string must match the
        ''' synchronous method's name exactly.
        ''' </summary>
        Public Overloads Sub getCodiStateFPAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.getCodiStateFPOperationCompleted Is Nothing) Then
                Me.getCodiStateFPOperationCompleted = AddressOf Me.OngetCodiStateFPOperationCompleted
            End If
            ' The name string is all that tells this call apart from getStateDF, getDocumentsDF,
            ' valDocumentDF or confDocumentDF, which also take a token and an id array. A copy
            ' slip in the string would serialize without error and reach the other operation.
            Me.InvokeAsync("getCodiStateFP", New Object() {token, id}, Me.getCodiStateFPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the context InvokeAsync captured. When the call started on a thread with no
        ''' context, such as a console or service thread, the default context posts this to a
        ''' thread-pool thread, so handlers that touch shared state need their own locking.
        ''' </summary>
        Private Sub OngetCodiStateFPOperationCompleted(ByVal arg As Object)
            ' RaiseEvent does nothing on its own when there are no handlers. Testing the backing
            ' field first also skips building the event args object in that case.
            If (Not (Me.getCodiStateFPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers run inside this call. An exception thrown by one is not caught here and
                ' surfaces on whichever thread the completion was posted to.
                RaiseEvent getCodiStateFPCompleted(Me, New getCodiStateFPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RequestNamespace and ResponseNamespace are the same urn on every operation in this
        ''' class. A namespace change on the service side has to be made on each attribute.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function getDocumentFileNSO(ByVal token As String, ByVal id As String, ByVal idUserExt As String) As <System.Xml.Serialization.SoapElementAttribute("getDocumentFileNSOReturn")> fatelwV1Return
            ' The order token, id, idUserExt must match the declaration above.
            Dim results() As Object = Me.Invoke("getDocumentFileNSO", New Object() {token, id, idUserExt})
            ' The returned object is handed back as deserialized. This method reads none of its
            ' members, so any status it carries is for the caller to inspect.
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub getDocumentFileNSOAsync(ByVal token As String, ByVal id As String, ByVal idUserExt As String)
            Me.getDocumentFileNSOAsync(token, id, idUserExt, Nothing)
        End Sub
        
        ''' <summary>
        ''' Nothing ties this argument array to the one in the synchronous method. A change to this
        ''' operation's parameters must be made there, here and in the short overload's forwarding
        ''' call.
        ''' </summary>
        Public Overloads Sub getDocumentFileNSOAsync(ByVal token As String, ByVal id As String, ByVal idUserExt As String, ByVal userState As Object)
            If (Me.getDocumentFileNSOOperationCompleted Is Nothing) Then
                Me.getDocumentFileNSOOperationCompleted = AddressOf Me.OngetDocumentFileNSOOperationCompleted
            End If
            ' The three strings sit in the argument array until the request is written out.
            ' Strings are immutable, so unlike the arrays other operations send, they cannot
            ' change underneath the pending request.
            Me.InvokeAsync("getDocumentFileNSO", New Object() {token, id, idUserExt}, Me.getDocumentFileNSOOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentFileNSOOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDocumentFileNSOCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event args constructor gets Results, Error, Cancelled and UserState in that
                ' order, the same order every handler in this class uses.
                RaiseEvent getDocumentFileNSOCompleted(Me, New getDocumentFileNSOCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike getDocumentFileNSO, this operation takes an ids array and a Boolean rather than
        ''' id and idUserExt, so one request can name several documents. unsignP7M is a value type
        ''' and can never be Nothing; it always goes out as True or False.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function getDocumentsFilesNSO(ByVal token As String, ByVal ids() As String, ByVal unsignP7M As Boolean) As <System.Xml.Serialization.SoapElementAttribute("getDocumentsFilesNSOReturn")> fatelwV1Return
            ' ids is the only list parameter named in the plural. It is still sent by position,
            ' like the others.
            Dim results() As Object = Me.Invoke("getDocumentsFilesNSO", New Object() {token, ids, unsignP7M})
            ' A fault or transport error throws before this line is reached. So any value returned
            ' here, Nothing included, means the service answered without a fault.
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub getDocumentsFilesNSOAsync(ByVal token As String, ByVal ids() As String, ByVal unsignP7M As Boolean)
            Me.getDocumentsFilesNSOAsync(token, ids, unsignP7M, Nothing)
        End Sub
        
        ''' <summary>
        ''' unsignP7M is boxed into the array at this point, so a later change to the caller's
        ''' variable does not reach the request. The ids array is different: its elements are shared
        ''' with the caller.
        ''' </summary>
        Public Overloads Sub getDocumentsFilesNSOAsync(ByVal token As String, ByVal ids() As String, ByVal unsignP7M As Boolean, ByVal userState As Object)
            If (Me.getDocumentsFilesNSOOperationCompleted Is Nothing) Then
                Me.getDocumentsFilesNSOOperationCompleted = AddressOf Me.OngetDocumentsFilesNSOOperationCompleted
            End If
            Me.InvokeAsync("getDocumentsFilesNSO", New Object() {token, ids, unsignP7M}, Me.getDocumentsFilesNSOOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentsFilesNSOOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDocumentsFilesNSOCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole invokeArgs.Results array goes to the args class, not just its first
                ' element. Picking out the return value is left to that class.
                RaiseEvent getDocumentsFilesNSOCompleted(Me, New getDocumentsFilesNSOCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The only operation here with neither an id nor a file among its inputs: it sends a
        ''' Boolean, two date strings and idCessionario. dateFromhms and dateTohms are plain
        ''' strings; nothing here parses or formats a date, so the caller must supply the text in
        ''' the layout the service accepts.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function getDocumentsListNSO(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFromhms As String, ByVal dateTohms As String, ByVal idCessionario As String) As <System.Xml.Serialization.SoapElementAttribute("getDocumentsListNSOReturn")> fatelwV1Return
            ' Two Booleans or strings swapped in this array would still compile under Option
            ' Strict Off. Keep the order token, allDocuments, dateFromhms, dateTohms,
            ' idCessionario.
            Dim results() As Object = Me.Invoke("getDocumentsListNSO", New Object() {token, allDocuments, dateFromhms, dateTohms, idCessionario})
            ' A synchronous call blocks the calling thread until the reply arrives or the
            ' inherited Timeout runs out. That is 100000 ms, or 100 seconds, unless set; when it
            ' expires, a WebException is thrown. Called from a UI thread, the window stops
            ' responding for that time.
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub getDocumentsListNSOAsync(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFromhms As String, ByVal dateTohms As String, ByVal idCessionario As String)
            Me.getDocumentsListNSOAsync(token, allDocuments, dateFromhms, dateTohms, idCessionario, Nothing)
        End Sub
        
        ''' <summary>
        ''' Six parameters in all. Five go to the service; userState never leaves the client and
        ''' only comes back through the completed event.
        ''' </summary>
        Public Overloads Sub getDocumentsListNSOAsync(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFromhms As String, ByVal dateTohms As String, ByVal idCessionario As String, ByVal userState As Object)
            If (Me.getDocumentsListNSOOperationCompleted Is Nothing) Then
                Me.getDocumentsListNSOOperationCompleted = AddressOf Me.OngetDocumentsListNSOOperationCompleted
            End If
            ' Same five values in the same order as the synchronous call, plus the completion
            ' delegate and state.
            Me.InvokeAsync("getDocumentsListNSO", New Object() {token, allDocuments, dateFromhms, dateTohms, idCessionario}, Me.getDocumentsListNSOOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentsListNSOOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDocumentsListNSOCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentsListNSOCompleted(Me, New getDocumentsListNSOCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same three strings, token, id and file, as getNotificationFileDF. Only the
        ''' operation name and the response element name differ between the two.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function getNotificationFileNSO(ByVal token As String, ByVal id As String, ByVal file As String) As <System.Xml.Serialization.SoapElementAttribute("getNotificationFileNSOReturn")> fatelwV1Return
            ' file is a String here, not a Byte array like the base64 ones chkDocumentDF and
            ' sendDocumentDF send, so it travels as ordinary text.
            Dim results() As Object = Me.Invoke("getNotificationFileNSO", New Object() {token, id, file})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub getNotificationFileNSOAsync(ByVal token As String, ByVal id As String, ByVal file As String)
            Me.getNotificationFileNSOAsync(token, id, file, Nothing)
        End Sub
        
        ''' <summary>
        ''' The base class holds on to the state object until this call completes, so a large object
        ''' passed as userState stays reachable for that long.
        ''' </summary>
        Public Overloads Sub getNotificationFileNSOAsync(ByVal token As String, ByVal id As String, ByVal file As String, ByVal userState As Object)
            If (Me.getNotificationFileNSOOperationCompleted Is Nothing) Then
                Me.getNotificationFileNSOOperationCompleted = AddressOf Me.OngetNotificationFileNSOOperationCompleted
            End If
            Me.InvokeAsync("getNotificationFileNSO", New Object() {token, id, file}, Me.getNotificationFileNSOOperationCompleted, userState)
        End Sub
        
        Private Sub OngetNotificationFileNSOOperationCompleted(ByVal arg As Object)
            If (Not (Me.getNotificationFileNSOCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getNotificationFileNSOCompleted(Me, New getNotificationFileNSOCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' One of six operations in this class that take exactly a token and an id array. Apart
        ''' from the name strings, the bodies of getStateDF, getDocumentsDF, valDocumentDF and
        ''' confDocumentDF match this one.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function getStateDF(ByVal token As String, ByVal id() As String) As <System.Xml.Serialization.SoapElementAttribute("getStateDFReturn")> fatelwV1Return
            ' The token is sent again on each call. Nothing in this class keeps or refreshes it
            ' between calls, so an expired token shows only in what the service returns or the
            ' fault it raises.
            Dim results() As Object = Me.Invoke("getStateDF", New Object() {token, id})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub getStateDFAsync(ByVal token As String, ByVal id() As String)
            Me.getStateDFAsync(token, id, Nothing)
        End Sub
        
        Public Overloads Sub getStateDFAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.getStateDFOperationCompleted Is Nothing) Then
                Me.getStateDFOperationCompleted = AddressOf Me.OngetStateDFOperationCompleted
            End If
            Me.InvokeAsync("getStateDF", New Object() {token, id}, Me.getStateDFOperationCompleted, userState)
        End Sub
        
        Private Sub OngetStateDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.getStateDFCompletedEvent) Is Nothing) Then
                ' UserState here is the same object passed to getStateDFAsync, so a handler can
                ' match it by reference to the request it started.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getStateDFCompleted(Me, New getStateDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes one id string rather than an array, unlike getStateDF and the other id-array
        ''' operations. Handling several documents this way takes one call per id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function delDocumentDF(ByVal token As String, ByVal id As String) As <System.Xml.Serialization.SoapElementAttribute("delDocumentDFReturn")> fatelwV1Return
            ' If Invoke throws after the request has left, for example on a timeout, the exception
            ' does not say whether the service acted on it. A blind retry may reach a document
            ' that was already handled.
            Dim results() As Object = Me.Invoke("delDocumentDF", New Object() {token, id})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub delDocumentDFAsync(ByVal token As String, ByVal id As String)
            Me.delDocumentDFAsync(token, id, Nothing)
        End Sub
        
        Public Overloads Sub delDocumentDFAsync(ByVal token As String, ByVal id As String, ByVal userState As Object)
            If (Me.delDocumentDFOperationCompleted Is Nothing) Then
                Me.delDocumentDFOperationCompleted = AddressOf Me.OndelDocumentDFOperationCompleted
            End If
            ' A delete started here can still be reported after the form that started it has moved
            ' on. userState is the way to match the result to the request.
            Me.InvokeAsync("delDocumentDF", New Object() {token, id}, Me.delDocumentDFOperationCompleted, userState)
        End Sub
        
        Private Sub OndelDocumentDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.delDocumentDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent delDocumentDFCompleted(Me, New delDocumentDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function getDocumentsDF(ByVal token As String, ByVal id() As String) As <System.Xml.Serialization.SoapElementAttribute("getDocumentsDFReturn")> fatelwV1Return
            ' Plural name with an array of ids: one reply covers all the ids given, unlike
            ' getDocumentFileDF just below, which takes a single id.
            Dim results() As Object = Me.Invoke("getDocumentsDF", New Object() {token, id})
            ' The reply is a single fatelwV1Return for the whole array, not an array of them.
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub getDocumentsDFAsync(ByVal token As String, ByVal id() As String)
            Me.getDocumentsDFAsync(token, id, Nothing)
        End Sub
        
        Public Overloads Sub getDocumentsDFAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.getDocumentsDFOperationCompleted Is Nothing) Then
                Me.getDocumentsDFOperationCompleted = AddressOf Me.OngetDocumentsDFOperationCompleted
            End If
            Me.InvokeAsync("getDocumentsDF", New Object() {token, id}, Me.getDocumentsDFOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentsDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDocumentsDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentsDFCompleted(Me, New getDocumentsDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getDocumentFileDF and getDocumentFilesDF differ by one letter, in both the method name
        ''' and the name string. When editing either one, check that its Invoke and InvokeAsync
        ''' strings carry the matching spelling.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function getDocumentFileDF(ByVal token As String, ByVal id As String) As <System.Xml.Serialization.SoapElementAttribute("getDocumentFileDFReturn")> fatelwV1Return
            Dim results() As Object = Me.Invoke("getDocumentFileDF", New Object() {token, id})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub getDocumentFileDFAsync(ByVal token As String, ByVal id As String)
            Me.getDocumentFileDFAsync(token, id, Nothing)
        End Sub
        
        Public Overloads Sub getDocumentFileDFAsync(ByVal token As String, ByVal id As String, ByVal userState As Object)
            If (Me.getDocumentFileDFOperationCompleted Is Nothing) Then
                Me.getDocumentFileDFOperationCompleted = AddressOf Me.OngetDocumentFileDFOperationCompleted
            End If
            Me.InvokeAsync("getDocumentFileDF", New Object() {token, id}, Me.getDocumentFileDFOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentFileDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDocumentFileDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentFileDFCompleted(Me, New getDocumentFileDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function getNotificationFileDF(ByVal token As String, ByVal id As String, ByVal file As String) As <System.Xml.Serialization.SoapElementAttribute("getNotificationFileDFReturn")> fatelwV1Return
            ' id and file are both strings, so swapping them here would still serialize and reach
            ' the service without any error on the client.
            Dim results() As Object = Me.Invoke("getNotificationFileDF", New Object() {token, id, file})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub getNotificationFileDFAsync(ByVal token As String, ByVal id As String, ByVal file As String)
            Me.getNotificationFileDFAsync(token, id, file, Nothing)
        End Sub
        
        Public Overloads Sub getNotificationFileDFAsync(ByVal token As String, ByVal id As String, ByVal file As String, ByVal userState As Object)
            If (Me.getNotificationFileDFOperationCompleted Is Nothing) Then
                Me.getNotificationFileDFOperationCompleted = AddressOf Me.OngetNotificationFileDFOperationCompleted
            End If
            Me.InvokeAsync("getNotificationFileDF", New Object() {token, id, file}, Me.getNotificationFileDFOperationCompleted, userState)
        End Sub
        
        Private Sub OngetNotificationFileDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.getNotificationFileDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getNotificationFileDFCompleted(Me, New getNotificationFileDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function getDocumentFilesDF(ByVal token As String, ByVal id As String) As <System.Xml.Serialization.SoapElementAttribute("getDocumentFilesDFReturn")> fatelwV1Return
            ' Like delDocumentDF and getDocumentFileDF, this sends a single id. The three share
            ' the parameters (token, id) and reach different operations only through the name
            ' string.
            Dim results() As Object = Me.Invoke("getDocumentFilesDF", New Object() {token, id})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub getDocumentFilesDFAsync(ByVal token As String, ByVal id As String)
            Me.getDocumentFilesDFAsync(token, id, Nothing)
        End Sub
        
        Public Overloads Sub getDocumentFilesDFAsync(ByVal token As String, ByVal id As String, ByVal userState As Object)
            If (Me.getDocumentFilesDFOperationCompleted Is Nothing) Then
                Me.getDocumentFilesDFOperationCompleted = AddressOf Me.OngetDocumentFilesDFOperationCompleted
            End If
            Me.InvokeAsync("getDocumentFilesDF", New Object() {token, id}, Me.getDocumentFilesDFOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentFilesDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.getDocumentFilesDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentFilesDFCompleted(Me, New getDocumentFilesDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function valDocumentDF(ByVal token As String, ByVal id() As String) As <System.Xml.Serialization.SoapElementAttribute("valDocumentDFReturn")> fatelwV1Return
            ' An exception from Invoke leaves the caller with no result for any id in the array,
            ' not a partial one.
            Dim results() As Object = Me.Invoke("valDocumentDF", New Object() {token, id})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub valDocumentDFAsync(ByVal token As String, ByVal id() As String)
            Me.valDocumentDFAsync(token, id, Nothing)
        End Sub
        
        Public Overloads Sub valDocumentDFAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.valDocumentDFOperationCompleted Is Nothing) Then
                Me.valDocumentDFOperationCompleted = AddressOf Me.OnvalDocumentDFOperationCompleted
            End If
            Me.InvokeAsync("valDocumentDF", New Object() {token, id}, Me.valDocumentDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnvalDocumentDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.valDocumentDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent valDocumentDFCompleted(Me, New valDocumentDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' DataType base64Binary sends each byte array as base64 text, four characters for every
        ''' three bytes. A 3000-byte file becomes 4000 characters, and a length that is not a
        ''' multiple of three gains padding.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function chkDocumentDF(ByVal token As String, ByVal fileName As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal file() As Byte, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal hashFile() As Byte) As <System.Xml.Serialization.SoapElementAttribute("chkDocumentDFReturn")> fatelwV1Return
            ' file and hashFile are forwarded as given. Nothing here computes or compares a hash,
            ' so the caller must keep the two consistent.
            Dim results() As Object = Me.Invoke("chkDocumentDF", New Object() {token, fileName, file, hashFile})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        ''' <summary>
        ''' The async overloads carry no SoapElement attributes of their own. InvokeAsync serializes
        ''' from the synchronous method's description, found through the name string, so the base64
        ''' encoding still applies.
        ''' </summary>
        Public Overloads Sub chkDocumentDFAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte)
            Me.chkDocumentDFAsync(token, fileName, file, hashFile, Nothing)
        End Sub
        
        Public Overloads Sub chkDocumentDFAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal userState As Object)
            If (Me.chkDocumentDFOperationCompleted Is Nothing) Then
                Me.chkDocumentDFOperationCompleted = AddressOf Me.OnchkDocumentDFOperationCompleted
            End If
            ' The arrays are referenced, not copied, by this call. Changing them before the
            ' request is sent can change what goes out.
            Me.InvokeAsync("chkDocumentDF", New Object() {token, fileName, file, hashFile}, Me.chkDocumentDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnchkDocumentDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.chkDocumentDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent chkDocumentDFCompleted(Me, New chkDocumentDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' signDocumentDF and signAndConfirmDocumentDF have the same parameters and the same return
        ''' type. Which server operation runs depends only on the name string in Invoke and
        ''' InvokeAsync.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function signDocumentDF(ByVal token As String, ByVal id() As String, ByVal signService As String) As <System.Xml.Serialization.SoapElementAttribute("signDocumentDFReturn")> fatelwV1Return
            ' Several ids can be signed in one call with the same signService.
            Dim results() As Object = Me.Invoke("signDocumentDF", New Object() {token, id, signService})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub signDocumentDFAsync(ByVal token As String, ByVal id() As String, ByVal signService As String)
            Me.signDocumentDFAsync(token, id, signService, Nothing)
        End Sub
        
        Public Overloads Sub signDocumentDFAsync(ByVal token As String, ByVal id() As String, ByVal signService As String, ByVal userState As Object)
            If (Me.signDocumentDFOperationCompleted Is Nothing) Then
                Me.signDocumentDFOperationCompleted = AddressOf Me.OnsignDocumentDFOperationCompleted
            End If
            Me.InvokeAsync("signDocumentDF", New Object() {token, id, signService}, Me.signDocumentDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnsignDocumentDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.signDocumentDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent signDocumentDFCompleted(Me, New signDocumentDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function signAndConfirmDocumentDF(ByVal token As String, ByVal id() As String, ByVal signService As String) As <System.Xml.Serialization.SoapElementAttribute("signAndConfirmDocumentDFReturn")> fatelwV1Return
            ' Ids, signService and token go in the same order as for signDocumentDF.
            Dim results() As Object = Me.Invoke("signAndConfirmDocumentDF", New Object() {token, id, signService})
            ' Returns the same fatelwV1Return type as signDocumentDF, so callers can handle both
            ' results the same way. Only the response element name,
            ' signAndConfirmDocumentDFReturn, differs.
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub signAndConfirmDocumentDFAsync(ByVal token As String, ByVal id() As String, ByVal signService As String)
            Me.signAndConfirmDocumentDFAsync(token, id, signService, Nothing)
        End Sub
        
        Public Overloads Sub signAndConfirmDocumentDFAsync(ByVal token As String, ByVal id() As String, ByVal signService As String, ByVal userState As Object)
            If (Me.signAndConfirmDocumentDFOperationCompleted Is Nothing) Then
                Me.signAndConfirmDocumentDFOperationCompleted = AddressOf Me.OnsignAndConfirmDocumentDFOperationCompleted
            End If
            Me.InvokeAsync("signAndConfirmDocumentDF", New Object() {token, id, signService}, Me.signAndConfirmDocumentDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnsignAndConfirmDocumentDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.signAndConfirmDocumentDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent signAndConfirmDocumentDFCompleted(Me, New signAndConfirmDocumentDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends only the token and the ids, with no signService, unlike the two sign operations
        ''' above.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function confDocumentDF(ByVal token As String, ByVal id() As String) As <System.Xml.Serialization.SoapElementAttribute("confDocumentDFReturn")> fatelwV1Return
            Dim results() As Object = Me.Invoke("confDocumentDF", New Object() {token, id})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        Public Overloads Sub confDocumentDFAsync(ByVal token As String, ByVal id() As String)
            Me.confDocumentDFAsync(token, id, Nothing)
        End Sub
        
        Public Overloads Sub confDocumentDFAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            If (Me.confDocumentDFOperationCompleted Is Nothing) Then
                Me.confDocumentDFOperationCompleted = AddressOf Me.OnconfDocumentDFOperationCompleted
            End If
            Me.InvokeAsync("confDocumentDF", New Object() {token, id}, Me.confDocumentDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnconfDocumentDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.confDocumentDFCompletedEvent) Is Nothing) Then
                ' Each operation in this class uses the same set of members: a synchronous method,
                ' two async overloads, a delegate field, a completion handler and a completed
                ' event. A new operation needs all of them, with names that match.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent confDocumentDFCompleted(Me, New confDocumentDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Four byte arrays go out base64-encoded in one message, so the request is about four
        ''' thirds of their combined length plus the XML around it. For example, 3 MB of file, hash
        ''' and descriptor bytes adds about 4 MB of text.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it")>  _
        Public Function sendDocumentDF(ByVal token As String, ByVal fileName As String, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal file() As Byte, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal hashFile() As Byte, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal descriptor() As Byte, <System.Xml.Serialization.SoapElementAttribute(DataType:="base64Binary")> ByVal hashDescriptor() As Byte, ByVal isLast As Boolean) As <System.Xml.Serialization.SoapElementAttribute("sendDocumentDFReturn")> fatelwV1Return
            ' The seven values must keep this order. isLast comes last and is sent as an xsd
            ' boolean.
            Dim results() As Object = Me.Invoke("sendDocumentDF", New Object() {token, fileName, file, hashFile, descriptor, hashDescriptor, isLast})
            ' The first four arguments match chkDocumentDF in name, type and order, so the same
            ' file and hashFile arrays can be passed to both.
            Return CType(results(0),fatelwV1Return)
        End Function
        
        ''' <summary>
        ''' A caller that starts several sendDocumentDF calls at once and must know which one each
        ''' completion answers needs the overload below, with a distinct state for each call.
        ''' </summary>
        Public Overloads Sub sendDocumentDFAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal descriptor() As Byte, ByVal hashDescriptor() As Byte, ByVal isLast As Boolean)
            Me.sendDocumentDFAsync(token, fileName, file, hashFile, descriptor, hashDescriptor, isLast, Nothing)
        End Sub
        
        ''' <summary>
        ''' The byte arrays are the same instances the caller passed in. They should stay unchanged
        ''' until the completion event fires.
        ''' </summary>
        Public Overloads Sub sendDocumentDFAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal descriptor() As Byte, ByVal hashDescriptor() As Byte, ByVal isLast As Boolean, ByVal userState As Object)
            ' The delegate field belongs to the instance, so each client object builds its own
            ' delegate on its first sendDocumentDFAsync call.
            If (Me.sendDocumentDFOperationCompleted Is Nothing) Then
                Me.sendDocumentDFOperationCompleted = AddressOf Me.OnsendDocumentDFOperationCompleted
            End If
            ' As with the other async calls, the outcome arrives only through the completed event,
            ' raised on the context captured here.
            Me.InvokeAsync("sendDocumentDF", New Object() {token, fileName, file, hashFile, descriptor, hashDescriptor, isLast}, Me.sendDocumentDFOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
