' Calls a remote SOAP RPC service in namespace urn:ws.fatelw.valnotia.it through the base
' SoapHttpClientProtocol, with one blocking and one event-based form for each of seven operations.
' Each blocking method passes its arguments to Invoke and casts the first returned value to
' fatelwV1Return. Each asynchronous pair has a short overload that forwards a Nothing userState to
' the full overload. The full overload creates a private completion delegate on first use, then
' calls InvokeAsync. When the call finishes, that delegate wraps the outcome in an
' operation-specific EventArgs and raises the matching Completed event, but only if a handler is
' attached.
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
        ''' One SendOrPostCallback field per operation, each starting as Nothing. The full async
        ''' overload fills it on its first call and reuses it on every later call on this proxy
        ''' instance.
        ''' </summary>
        Private connectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private disconnectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCedenteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private insCedenteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updCedenteOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Backs updCedenteProgInvioAsync in the same way as the other fields. Each field is bound
        ''' only to its own On...OperationCompleted method, so events for different operations never
        ''' share a delegate.
        ''' </summary>
        Private updCedenteProgInvioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private insConsumiOperationCompleted As System.Threading.SendOrPostCallback
        
        '''<remarks/>
        Public Event getCodiStateDFCompleted As getCodiStateDFCompletedEventHandler
        
        '''<remarks/>
        Public Event getStateLICompleted As getStateLICompletedEventHandler
        
        '''<remarks/>
        Public Event delDocumentLICompleted As delDocumentLICompletedEventHandler
        
        '''<remarks/>
        Public Event getDocumentsLICompleted As getDocumentsLICompletedEventHandler
        
        '''<remarks/>
        Public Event getDocumentFileLICompleted As getDocumentFileLICompletedEventHandler
        
        '''<remarks/>
        Public Event getNotificationFileLICompleted As getNotificationFileLICompletedEventHandler
        
        '''<remarks/>
        Public Event getDocumentFilesLICompleted As getDocumentFilesLICompletedEventHandler
        
        '''<remarks/>
        Public Event valDocumentLICompleted As valDocumentLICompletedEventHandler
        
        '''<remarks/>
        Public Event chkDocumentLICompleted As chkDocumentLICompletedEventHandler
        
        '''<remarks/>
        Public Event signDocumentLICompleted As signDocumentLICompletedEventHandler
        
        '''<remarks/>
        Public Event signAndConfirmDocumentLICompleted As signAndConfirmDocumentLICompletedEventHandler
        
        '''<remarks/>
        Public Event confDocumentLICompleted As confDocumentLICompletedEventHandler
        
        '''<remarks/>
        Public Event sendDocumentLICompleted As sendDocumentLICompletedEventHandler
        
        '''<remarks/>
        Public Event sendDocumentsLICompleted As sendDocumentsLICompletedEventHandler
        
        '''<remarks/>
        Public Event getCodiStateLICompleted As getCodiStateLICompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia"& _ 
            ".it")>  _
        Public Function connect(ByVal userName As String, ByVal password As String, ByVal company As String) As <System.Xml.Serialization.SoapElementAttribute("connectReturn")> fatelwV1Return
            ' Invoke finds the operation's SOAP metadata by the method-name string, so the string
            ' must stay equal to this method's name. The array elements must follow the parameter
            ' order of this method's signature, because they are serialized as RPC parameters in
            ' that order.
            Dim results() As Object = Me.Invoke("connect", New Object() {userName, password, company})
            ' Only the single return element, named connectReturn by the attribute on the return
            ' type, is read. If the response carries no value, CType on Nothing yields Nothing
            ' rather than throwing. SOAP faults and transport errors surface as exceptions from
            ' Invoke before this line runs.
            Return CType(results(0),fatelwV1Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub connectAsync(ByVal userName As String, ByVal password As String, ByVal company As String)
            ' Supplies Nothing as userState, so the Completed handler cannot tell this call apart
            ' from other overlapping calls started the same way.
            Me.connectAsync(userName, password, company, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub connectAsync(ByVal userName As String, ByVal password As String, ByVal company As String, ByVal userState As Object)
            ' The delegate is built only when the field is still empty, so repeated async calls do
            ' not allocate a new callback each time.
            If (Me.connectOperationCompleted Is Nothing) Then
                Me.connectOperationCompleted = AddressOf Me.OnconnectOperationCompleted
            End If
            ' Returns without waiting for the reply. The framework later calls the stored delegate
            ' with an InvokeCompletedEventArgs, posted through the synchronization context that
            ' was current when this call was made. On a UI thread, that means the handler runs
            ' back on that thread.
            Me.InvokeAsync("connect", New Object() {userName, password, company}, Me.connectOperationCompleted, userState)
        End Sub
        
        Private Sub OnconnectOperationCompleted(ByVal arg As Object)
            ' connectCompletedEvent is the hidden backing field that Visual Basic creates for the
            ' connectCompleted event, and it stays Nothing until a handler is added. When it is
            ' Nothing, the reply is dropped, and so is any error or cancellation it carried.
            If (Not (Me.connectCompletedEvent) Is Nothing) Then
                ' The framework always passes InvokeCompletedEventArgs to a callback given to
                ' InvokeAsync, so this cast matches what the base class delivers.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' All four parts are forwarded unchanged: the raw Results array, Error, Cancelled
                ' and the caller's UserState. The handler must check Error and Cancelled itself
                ' before relying on the result.
                RaiseEvent connectCompleted(Me, New connectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia"& _ 
            ".it")>  _
        Public Function disconnect(ByVal token As String) As <System.Xml.Serialization.SoapElementAttribute("disconnectReturn")> fatelwV1Return
            ' Uses the same single-element pattern as connect, with only the token sent as the RPC
            ' parameter.
            Dim results() As Object = Me.Invoke("disconnect", New Object() {token})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub disconnectAsync(ByVal token As String)
            ' Forwards with Nothing as userState, so callers that need to match replies to
            ' requests should use the two-argument overload.
            Me.disconnectAsync(token, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub disconnectAsync(ByVal token As String, ByVal userState As Object)
            ' Creates the delegate on first use, exactly as connectAsync does, pointing it at this
            ' operation's own completion method.
            If (Me.disconnectOperationCompleted Is Nothing) Then
                Me.disconnectOperationCompleted = AddressOf Me.OndisconnectOperationCompleted
            End If
            Me.InvokeAsync("disconnect", New Object() {token}, Me.disconnectOperationCompleted, userState)
        End Sub
        
        Private Sub OndisconnectOperationCompleted(ByVal arg As Object)
            ' Raises the event only when a handler is attached. Without one, the finished call
            ' leaves no trace, including any failure.
            If (Not (Me.disconnectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent disconnectCompleted(Me, New disconnectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia"& _ 
            ".it")>  _
        Public Function getCedente(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String) As <System.Xml.Serialization.SoapElementAttribute("getCedenteReturn")> fatelwV1Return
            ' The argument order is token, idPaese, idCodice. Swapping the two identifier strings
            ' still compiles, because both are String, but the server receives them in the wrong
            ' positions.
            Dim results() As Object = Me.Invoke("getCedente", New Object() {token, idPaese, idCodice})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCedenteAsync(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String)
            Me.getCedenteAsync(token, idPaese, idCodice, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCedenteAsync(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal userState As Object)
            If (Me.getCedenteOperationCompleted Is Nothing) Then
                Me.getCedenteOperationCompleted = AddressOf Me.OngetCedenteOperationCompleted
            End If
            ' The array here must mirror the one in getCedente, so the synchronous and
            ' asynchronous forms send identical requests.
            Me.InvokeAsync("getCedente", New Object() {token, idPaese, idCodice}, Me.getCedenteOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCedenteOperationCompleted(ByVal arg As Object)
            ' Follows the same rule as the other completion methods: the event is skipped when
            ' nobody has subscribed.
            If (Not (Me.getCedenteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCedenteCompleted(Me, New getCedenteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia"& _ 
            ".it")>  _
        Public Function insCedente(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal cedente As fatelwV1Cedente) As <System.Xml.Serialization.SoapElementAttribute("insCedenteReturn")> fatelwV1Return
            ' The fatelwV1Cedente object is placed fourth and serialized by XmlSerializer under
            ' SOAP encoding. If cedente is Nothing, it is still sent in that position.
            Dim results() As Object = Me.Invoke("insCedente", New Object() {token, idPaese, idCodice, cedente})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub insCedenteAsync(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal cedente As fatelwV1Cedente)
            Me.insCedenteAsync(token, idPaese, idCodice, cedente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub insCedenteAsync(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal cedente As fatelwV1Cedente, ByVal userState As Object)
            If (Me.insCedenteOperationCompleted Is Nothing) Then
                Me.insCedenteOperationCompleted = AddressOf Me.OninsCedenteOperationCompleted
            End If
            ' Sends the same four values as insCedente. The userState given here is what the
            ' insCedenteCompleted handler receives back in its event arguments.
            Me.InvokeAsync("insCedente", New Object() {token, idPaese, idCodice, cedente}, Me.insCedenteOperationCompleted, userState)
        End Sub
        
        Private Sub OninsCedenteOperationCompleted(ByVal arg As Object)
            If (Not (Me.insCedenteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent insCedenteCompleted(Me, New insCedenteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia"& _ 
            ".it")>  _
        Public Function updCedente(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal cedente As fatelwV1Cedente) As <System.Xml.Serialization.SoapElementAttribute("updCedenteReturn")> fatelwV1Return
            ' Takes the same parameters as insCedente and calls a different remote operation, so
            ' the method-name string is the only thing that selects the server action.
            Dim results() As Object = Me.Invoke("updCedente", New Object() {token, idPaese, idCodice, cedente})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub updCedenteAsync(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal cedente As fatelwV1Cedente)
            Me.updCedenteAsync(token, idPaese, idCodice, cedente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updCedenteAsync(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal cedente As fatelwV1Cedente, ByVal userState As Object)
            If (Me.updCedenteOperationCompleted Is Nothing) Then
                Me.updCedenteOperationCompleted = AddressOf Me.OnupdCedenteOperationCompleted
            End If
            ' The string must match updCedente exactly. A mismatch would make InvokeAsync look up
            ' another operation, or fail to find one.
            Me.InvokeAsync("updCedente", New Object() {token, idPaese, idCodice, cedente}, Me.updCedenteOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdCedenteOperationCompleted(ByVal arg As Object)
            If (Not (Me.updCedenteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent updCedenteCompleted(Me, New updCedenteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia"& _ 
            ".it")>  _
        Public Function updCedenteProgInvio(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal cedente As fatelwV1Cedente, ByVal progressivoInvio As String) As <System.Xml.Serialization.SoapElementAttribute("updCedenteProgInvioReturn")> fatelwV1Return
            ' progressivoInvio is sent as a string in fifth position, after the cedente object,
            ' matching the order of the signature.
            Dim results() As Object = Me.Invoke("updCedenteProgInvio", New Object() {token, idPaese, idCodice, cedente, progressivoInvio})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub updCedenteProgInvioAsync(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal cedente As fatelwV1Cedente, ByVal progressivoInvio As String)
            Me.updCedenteProgInvioAsync(token, idPaese, idCodice, cedente, progressivoInvio, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updCedenteProgInvioAsync(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal cedente As fatelwV1Cedente, ByVal progressivoInvio As String, ByVal userState As Object)
            If (Me.updCedenteProgInvioOperationCompleted Is Nothing) Then
                Me.updCedenteProgInvioOperationCompleted = AddressOf Me.OnupdCedenteProgInvioOperationCompleted
            End If
            ' The five-element array matches the synchronous call. The sixth parameter, userState,
            ' is not sent to the server and only travels to the completion event.
            Me.InvokeAsync("updCedenteProgInvio", New Object() {token, idPaese, idCodice, cedente, progressivoInvio}, Me.updCedenteProgInvioOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdCedenteProgInvioOperationCompleted(ByVal arg As Object)
            If (Not (Me.updCedenteProgInvioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome in updCedenteProgInvioCompletedEventArgs, the type tied to
                ' this operation, so each Completed event gets its own argument class.
                RaiseEvent updCedenteProgInvioCompleted(Me, New updCedenteProgInvioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia"& _ 
            ".it")>  _
        Public Function insConsumi(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal anno As Integer, ByVal qta As Integer) As <System.Xml.Serialization.SoapElementAttribute("insConsumiReturn")> fatelwV1Return
            ' anno and qta are Integer values that are boxed into the Object array. Their order,
            ' year then quantity, must stay as declared, because both have the same type and a
            ' swap would not be caught.
            Dim results() As Object = Me.Invoke("insConsumi", New Object() {token, idPaese, idCodice, anno, qta})
            Return CType(results(0),fatelwV1Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub insConsumiAsync(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal anno As Integer, ByVal qta As Integer)
            Me.insConsumiAsync(token, idPaese, idCodice, anno, qta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub insConsumiAsync(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal anno As Integer, ByVal qta As Integer, ByVal userState As Object)
            ' The delegate for insConsumi is created once and then reused, like the others.
            If (Me.insConsumiOperationCompleted Is Nothing) Then
                Me.insConsumiOperationCompleted = AddressOf Me.OninsConsumiOperationCompleted
            End If
            ' Boxes the two Integer arguments just as the synchronous form does. With userState
            ' Nothing, overlapping calls cannot be told apart in insConsumiCompleted.
            Me.InvokeAsync("insConsumi", New Object() {token, idPaese, idCodice, anno, qta}, Me.insConsumiOperationCompleted, userState)
        End Sub
        
        Private Sub OninsConsumiOperationCompleted(ByVal arg As Object)
            ' Checks the hidden backing field of insConsumiCompleted, so a reply that arrives
            ' before any handler is attached is lost, not queued.
            If (Not (Me.insConsumiCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent insConsumiCompleted(Me, New insConsumiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
