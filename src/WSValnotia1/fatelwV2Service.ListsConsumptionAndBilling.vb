' Client-side wrappers for the operations of one remote SOAP web service, covering document
' listings, notifications, import results, consumption figures, invoice and supply records, and
' password changes, all sent through the inherited SoapHttpClientProtocol. Most operations come as
' a group: a blocking function calls Invoke with the operation name and a positional argument
' array and casts the first result to fatelwV2Return. A short Async overload forwards with a
' Nothing user state. The full Async overload lazily caches a completion delegate in a
' per-instance field and calls InvokeAsync, and a private handler turns the framework's completion
' data into an operation-specific event. Because the cached delegate fields and the events live on
' the proxy instance, every asynchronous call of one operation on that instance shares them.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSValnotia1
    
    Partial Public Class fatelwV2Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub getHubAsync(ByVal userName As String, ByVal password As String, ByVal userState As Object)
            ' The completion delegate is built on the first asynchronous getHub call and then kept
            ' in a field, so later calls reuse it instead of allocating a new one. If two threads
            ' pass this check together, both store a delegate to the same handler, so the outcome
            ' is identical.
            If (Me.getHubOperationCompleted Is Nothing) Then
                ' AddressOf turns the private handler into the callback InvokeAsync expects. The
                ' handler runs once the response, an error or a cancellation arrives.
                Me.getHubOperationCompleted = AddressOf Me.OngetHubOperationCompleted
            End If
            ' The array is positional: the serializer pairs element 0 with userName and element 1
            ' with password by the service method's parameter order, so swapping them would send
            ' each value under the other name. userState comes back unchanged in the completion
            ' arguments and lets a caller tell overlapping calls apart.
            Me.InvokeAsync("getHub", New Object() {userName, password}, Me.getHubOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Invoked by the framework after InvokeAsync completes. arg is typed Object only because
        ''' of the callback signature.
        ''' </summary>
        Private Sub OngetHubOperationCompleted(ByVal arg As Object)
            ' getHubCompletedEvent is the backing field Visual Basic creates for the
            ' getHubCompleted event. When no handler is attached it is Nothing, and the outcome is
            ' dropped without building event arguments.
            If (Not (Me.getHubCompletedEvent) Is Nothing) Then
                ' The cast relies on the framework passing InvokeCompletedEventArgs. Any other
                ' object would raise InvalidCastException on this line.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed arguments.
                ' Handlers should check Error and Cancelled first, because a failed or cancelled
                ' call has no response to read.
                RaiseEvent getHubCompleted(Me, New getHubCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getDocumentsListFP(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFrom As String, ByVal dateTo As String, ByVal idCessionario As String) As <System.Xml.Serialization.XmlElementAttribute("getDocumentsListFPReturn")> fatelwV2Return
            ' Invoke blocks until the reply arrives, serializes the five values in this order
            ' under the operation name, and returns the decoded values with the return value
            ' first. A SOAP fault from the server surfaces here as a SoapException. allDocuments
            ' is written as an XML boolean, while both dates go out as raw strings with no format
            ' check on this side.
            Dim results() As Object = Me.Invoke("getDocumentsListFP", New Object() {token, allDocuments, dateFrom, dateTo, idCessionario})
            ' Element 0 holds the value read from the getDocumentsListFPReturn element named on
            ' the return attribute. CType converts it to fatelwV2Return and throws
            ' InvalidCastException if it is some other type.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDocumentsListFPAsync(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFrom As String, ByVal dateTo As String, ByVal idCessionario As String)
            ' Passes Nothing as the user state, so handlers cannot tell apart overlapping calls
            ' started through this overload.
            Me.getDocumentsListFPAsync(token, allDocuments, dateFrom, dateTo, idCessionario, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDocumentsListFPAsync(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFrom As String, ByVal dateTo As String, ByVal idCessionario As String, ByVal userState As Object)
            ' The cached delegate is per proxy instance and shared by every asynchronous
            ' getDocumentsListFP call on it.
            If (Me.getDocumentsListFPOperationCompleted Is Nothing) Then
                Me.getDocumentsListFPOperationCompleted = AddressOf Me.OngetDocumentsListFPOperationCompleted
            End If
            ' Must send the same argument order as the synchronous getDocumentsListFP, since both
            ' target the same operation. The method returns at once, and the outcome is delivered
            ' through OngetDocumentsListFPOperationCompleted.
            Me.InvokeAsync("getDocumentsListFP", New Object() {token, allDocuments, dateFrom, dateTo, idCessionario}, Me.getDocumentsListFPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the synchronization context captured when InvokeAsync was called. In a UI
        ''' application, subscribers can therefore touch controls directly.
        ''' </summary>
        Private Sub OngetDocumentsListFPOperationCompleted(ByVal arg As Object)
            ' Avoids allocating event arguments when nothing subscribes to
            ' getDocumentsListFPCompleted.
            If (Not (Me.getDocumentsListFPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments expose this operation's fatelwV2Return together with the
                ' error, cancellation flag and caller state.
                RaiseEvent getDocumentsListFPCompleted(Me, New getDocumentsListFPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getDocumentsListFPCD(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFrom As String, ByVal dateTo As String, ByVal idCessionario As String, ByVal codiceDestinatario As String) As <System.Xml.Serialization.XmlElementAttribute("getDocumentsListFPCDReturn")> fatelwV2Return
            ' The same request as getDocumentsListFP with codiceDestinatario appended as a sixth
            ' element. It has to stay last because the array follows the declared parameter order.
            Dim results() As Object = Me.Invoke("getDocumentsListFPCD", New Object() {token, allDocuments, dateFrom, dateTo, idCessionario, codiceDestinatario})
            ' The reply is read from the getDocumentsListFPCDReturn element and cast to the shared
            ' result type, so callers handle it exactly like the shorter listing.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDocumentsListFPCDAsync(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFrom As String, ByVal dateTo As String, ByVal idCessionario As String, ByVal codiceDestinatario As String)
            ' Forwards all six filter values unchanged and adds a Nothing user state.
            Me.getDocumentsListFPCDAsync(token, allDocuments, dateFrom, dateTo, idCessionario, codiceDestinatario, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDocumentsListFPCDAsync(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFrom As String, ByVal dateTo As String, ByVal idCessionario As String, ByVal codiceDestinatario As String, ByVal userState As Object)
            ' Delegate created lazily and kept for the life of the proxy, like the other
            ' operations' completion delegates.
            If (Me.getDocumentsListFPCDOperationCompleted Is Nothing) Then
                Me.getDocumentsListFPCDOperationCompleted = AddressOf Me.OngetDocumentsListFPCDOperationCompleted
            End If
            ' The six-element array here mirrors the one in getDocumentsListFPCD. Changing one
            ' without the other would make the two paths send different requests for the same
            ' operation.
            Me.InvokeAsync("getDocumentsListFPCD", New Object() {token, allDocuments, dateFrom, dateTo, idCessionario, codiceDestinatario}, Me.getDocumentsListFPCDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback paired with getDocumentsListFPCDAsync through the cached delegate above.
        ''' </summary>
        Private Sub OngetDocumentsListFPCDOperationCompleted(ByVal arg As Object)
            ' Returns without raising anything when getDocumentsListFPCDCompleted has no handler.
            If (Not (Me.getDocumentsListFPCDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised once per finished call. Several calls in flight each raise their own
                ' event, distinguished only by UserState.
                RaiseEvent getDocumentsListFPCDCompleted(Me, New getDocumentsListFPCDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getDocumentsListFPHMS(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFromhms As String, ByVal dateTohms As String, ByVal idCessionario As String, ByVal codiceDestinatario As String) As <System.Xml.Serialization.XmlElementAttribute("getDocumentsListFPHMSReturn")> fatelwV2Return
            ' The date arguments are named dateFromhms and dateTohms, but they are still passed as
            ' plain strings. Whatever text the caller supplies reaches the service unparsed.
            Dim results() As Object = Me.Invoke("getDocumentsListFPHMS", New Object() {token, allDocuments, dateFromhms, dateTohms, idCessionario, codiceDestinatario})
            ' Cast of element 0, read from getDocumentsListFPHMSReturn, into fatelwV2Return.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDocumentsListFPHMSAsync(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFromhms As String, ByVal dateTohms As String, ByVal idCessionario As String, ByVal codiceDestinatario As String)
            ' Delegates to the full overload with Nothing as the state.
            Me.getDocumentsListFPHMSAsync(token, allDocuments, dateFromhms, dateTohms, idCessionario, codiceDestinatario, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDocumentsListFPHMSAsync(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFromhms As String, ByVal dateTohms As String, ByVal idCessionario As String, ByVal codiceDestinatario As String, ByVal userState As Object)
            ' One delegate per proxy, created on first use and reused afterwards.
            If (Me.getDocumentsListFPHMSOperationCompleted Is Nothing) Then
                Me.getDocumentsListFPHMSOperationCompleted = AddressOf Me.OngetDocumentsListFPHMSOperationCompleted
            End If
            ' The argument order matches the synchronous getDocumentsListFPHMS, with
            ' codiceDestinatario last.
            Me.InvokeAsync("getDocumentsListFPHMS", New Object() {token, allDocuments, dateFromhms, dateTohms, idCessionario, codiceDestinatario}, Me.getDocumentsListFPHMSOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the framework's completion data for getDocumentsListFPHMS.
        ''' </summary>
        Private Sub OngetDocumentsListFPHMSOperationCompleted(ByVal arg As Object)
            ' The backing field of getDocumentsListFPHMSCompleted is Nothing until a handler is
            ' added with AddHandler.
            If (Not (Me.getDocumentsListFPHMSCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw results on. The typed arguments class decides how the
                ' fatelwV2Return is exposed.
                RaiseEvent getDocumentsListFPHMSCompleted(Me, New getDocumentsListFPHMSCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getDocumentsList(ByVal token As String, ByVal dateFrom As String, ByVal dateTo As String, ByVal idPaese As String, ByVal idCodice As String, ByVal codiceFiscale As String, ByVal stato As String) As <System.Xml.Serialization.XmlElementAttribute("getDocumentsListReturn")> fatelwV2Return
            ' The only listing call here without allDocuments. It filters by idPaese, idCodice,
            ' codiceFiscale and stato instead, sent in this exact order as seven positional
            ' values.
            Dim results() As Object = Me.Invoke("getDocumentsList", New Object() {token, dateFrom, dateTo, idPaese, idCodice, codiceFiscale, stato})
            ' Element 0 is the decoded getDocumentsListReturn element.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDocumentsListAsync(ByVal token As String, ByVal dateFrom As String, ByVal dateTo As String, ByVal idPaese As String, ByVal idCodice As String, ByVal codiceFiscale As String, ByVal stato As String)
            ' The short form of getDocumentsListAsync. It adds a Nothing user state and otherwise
            ' passes the seven values unchanged.
            Me.getDocumentsListAsync(token, dateFrom, dateTo, idPaese, idCodice, codiceFiscale, stato, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDocumentsListAsync(ByVal token As String, ByVal dateFrom As String, ByVal dateTo As String, ByVal idPaese As String, ByVal idCodice As String, ByVal codiceFiscale As String, ByVal stato As String, ByVal userState As Object)
            ' Lazily creates the completion delegate that InvokeAsync needs. Passing a Nothing
            ' callback would leave the call with no route back to the event.
            If (Me.getDocumentsListOperationCompleted Is Nothing) Then
                Me.getDocumentsListOperationCompleted = AddressOf Me.OngetDocumentsListOperationCompleted
            End If
            ' Sends the same seven positional values as the blocking getDocumentsList, then
            ' returns without waiting.
            Me.InvokeAsync("getDocumentsList", New Object() {token, dateFrom, dateTo, idPaese, idCodice, codiceFiscale, stato}, Me.getDocumentsListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for getDocumentsList, run on the context captured at InvokeAsync
        ''' time.
        ''' </summary>
        Private Sub OngetDocumentsListOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler is attached.
            If (Not (Me.getDocumentsListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Errors from the asynchronous path arrive in invokeArgs.Error rather than being
                ' thrown, unlike the blocking getDocumentsList.
                RaiseEvent getDocumentsListCompleted(Me, New getDocumentsListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getDocumentsListNSO(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFromhms As String, ByVal dateTohms As String, ByVal idCessionario As String) As <System.Xml.Serialization.XmlElementAttribute("getDocumentsListNSOReturn")> fatelwV2Return
            ' Takes the same parameter shape as getDocumentsListFP but targets a different remote
            ' operation, so results come from getDocumentsListNSO on the server.
            Dim results() As Object = Me.Invoke("getDocumentsListNSO", New Object() {token, allDocuments, dateFromhms, dateTohms, idCessionario})
            ' The cast assumes the service returns the shared fatelwV2Return structure for this
            ' operation too.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDocumentsListNSOAsync(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFromhms As String, ByVal dateTohms As String, ByVal idCessionario As String)
            ' Nothing is passed as userState.
            Me.getDocumentsListNSOAsync(token, allDocuments, dateFromhms, dateTohms, idCessionario, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDocumentsListNSOAsync(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFromhms As String, ByVal dateTohms As String, ByVal idCessionario As String, ByVal userState As Object)
            ' Lazily cached delegate for the NSO completion handler.
            If (Me.getDocumentsListNSOOperationCompleted Is Nothing) Then
                Me.getDocumentsListNSOOperationCompleted = AddressOf Me.OngetDocumentsListNSOOperationCompleted
            End If
            ' Five positional values in the same order as the synchronous getDocumentsListNSO.
            Me.InvokeAsync("getDocumentsListNSO", New Object() {token, allDocuments, dateFromhms, dateTohms, idCessionario}, Me.getDocumentsListNSOOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises getDocumentsListNSOCompleted with the finished call's data.
        ''' </summary>
        Private Sub OngetDocumentsListNSOOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event arguments are created.
            If (Not (Me.getDocumentsListNSOCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The copied UserState is whatever the caller passed to getDocumentsListNSOAsync,
                ' or Nothing when the short overload was used.
                RaiseEvent getDocumentsListNSOCompleted(Me, New getDocumentsListNSOCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getDocumentsListPREC(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFromhms As String, ByVal dateTohms As String, ByVal idCedente As String) As <System.Xml.Serialization.XmlElementAttribute("getDocumentsListPRECReturn")> fatelwV2Return
            ' Unlike the other flagged listings, the last filter here is idCedente rather than
            ' idCessionario. It is still sent as the fifth element.
            Dim results() As Object = Me.Invoke("getDocumentsListPREC", New Object() {token, allDocuments, dateFromhms, dateTohms, idCedente})
            ' Reads the getDocumentsListPRECReturn value from element 0.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getDocumentsListPRECAsync(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFromhms As String, ByVal dateTohms As String, ByVal idCedente As String)
            ' Short overload that supplies a Nothing user state.
            Me.getDocumentsListPRECAsync(token, allDocuments, dateFromhms, dateTohms, idCedente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getDocumentsListPRECAsync(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFromhms As String, ByVal dateTohms As String, ByVal idCedente As String, ByVal userState As Object)
            ' Cached per instance and created only once.
            If (Me.getDocumentsListPRECOperationCompleted Is Nothing) Then
                Me.getDocumentsListPRECOperationCompleted = AddressOf Me.OngetDocumentsListPRECOperationCompleted
            End If
            ' The argument order has to match getDocumentsListPREC for the request to deserialize
            ' on the server.
            Me.InvokeAsync("getDocumentsListPREC", New Object() {token, allDocuments, dateFromhms, dateTohms, idCedente}, Me.getDocumentsListPRECOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the PREC listing.
        ''' </summary>
        Private Sub OngetDocumentsListPRECOperationCompleted(ByVal arg As Object)
            ' Checks the event's backing field before doing any work.
            If (Not (Me.getDocumentsListPRECCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments carry the result, the error, the cancellation flag and the
                ' state.
                RaiseEvent getDocumentsListPRECCompleted(Me, New getDocumentsListPRECCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function genNotifyFP(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String, ByVal tipoNotifica As String, ByVal motivo As String, ByVal idCessionario As String) As <System.Xml.Serialization.XmlElementAttribute("genNotifyFPReturn")> fatelwV2Return
            ' id is an array. Because of the XmlArrayItem attribute on that parameter, each string
            ' is written as an unqualified item element inside the id element. The array is placed
            ' second, between token and tipoNotifica, and its element order is preserved in the
            ' message.
            Dim results() As Object = Me.Invoke("genNotifyFP", New Object() {token, id, tipoNotifica, motivo, idCessionario})
            ' Result of the notification request, read from genNotifyFPReturn.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub genNotifyFPAsync(ByVal token As String, ByVal id() As String, ByVal tipoNotifica As String, ByVal motivo As String, ByVal idCessionario As String)
            ' Forwards the id array by reference. Changing its contents before the call is
            ' serialized could alter what is sent.
            Me.genNotifyFPAsync(token, id, tipoNotifica, motivo, idCessionario, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub genNotifyFPAsync(ByVal token As String, ByVal id() As String, ByVal tipoNotifica As String, ByVal motivo As String, ByVal idCessionario As String, ByVal userState As Object)
            ' Lazily creates the genNotifyFP completion delegate.
            If (Me.genNotifyFPOperationCompleted Is Nothing) Then
                Me.genNotifyFPOperationCompleted = AddressOf Me.OngenNotifyFPOperationCompleted
            End If
            ' The asynchronous overload's parameter carries no XmlArrayItem attribute. The
            ' serializer still uses the mapping of the synchronous method with the same operation
            ' name, so items keep the same element name.
            Me.InvokeAsync("genNotifyFP", New Object() {token, id, tipoNotifica, motivo, idCessionario}, Me.genNotifyFPOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous notification request finishes.
        ''' </summary>
        Private Sub OngenNotifyFPOperationCompleted(ByVal arg As Object)
            ' The event's backing field is Nothing when nobody listens.
            If (Not (Me.genNotifyFPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Any SOAP fault raised by the notification appears as invokeArgs.Error in the
                ' event.
                RaiseEvent genNotifyFPCompleted(Me, New genNotifyFPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getEsitoImport(ByVal token As String, ByVal fileName As String) As <System.Xml.Serialization.XmlElementAttribute("getEsitoImportReturn")> fatelwV2Return
            ' Only two values are sent: the token and the name of the file whose import result is
            ' requested.
            Dim results() As Object = Me.Invoke("getEsitoImport", New Object() {token, fileName})
            ' Element 0 is read from getEsitoImportReturn.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getEsitoImportAsync(ByVal token As String, ByVal fileName As String)
            ' Supplies Nothing as the state object.
            Me.getEsitoImportAsync(token, fileName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getEsitoImportAsync(ByVal token As String, ByVal fileName As String, ByVal userState As Object)
            ' Creates the completion delegate on first use.
            If (Me.getEsitoImportOperationCompleted Is Nothing) Then
                Me.getEsitoImportOperationCompleted = AddressOf Me.OngetEsitoImportOperationCompleted
            End If
            ' Two positional values in the same order as the synchronous getEsitoImport.
            Me.InvokeAsync("getEsitoImport", New Object() {token, fileName}, Me.getEsitoImportOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for getEsitoImport.
        ''' </summary>
        Private Sub OngetEsitoImportOperationCompleted(ByVal arg As Object)
            ' No event is raised when no handler is attached.
            If (Not (Me.getEsitoImportCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The import result reaches handlers through the typed
                ' getEsitoImportCompletedEventArgs.
                RaiseEvent getEsitoImportCompleted(Me, New getEsitoImportCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getConsumi(ByVal token As String, ByVal year As String, ByVal idPaese As String, ByVal idCodice As String) As <System.Xml.Serialization.XmlElementAttribute("getConsumiReturn")> fatelwV2Return
            ' year is sent as a string, not a number, so no range or format check happens on this
            ' side. The remaining values identify the subject through idPaese and idCodice.
            Dim results() As Object = Me.Invoke("getConsumi", New Object() {token, year, idPaese, idCodice})
            ' Cast of the getConsumiReturn value to the shared result type.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getConsumiAsync(ByVal token As String, ByVal year As String, ByVal idPaese As String, ByVal idCodice As String)
            ' Delegates with a Nothing user state.
            Me.getConsumiAsync(token, year, idPaese, idCodice, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getConsumiAsync(ByVal token As String, ByVal year As String, ByVal idPaese As String, ByVal idCodice As String, ByVal userState As Object)
            ' One cached delegate per proxy for this operation.
            If (Me.getConsumiOperationCompleted Is Nothing) Then
                Me.getConsumiOperationCompleted = AddressOf Me.OngetConsumiOperationCompleted
            End If
            ' The order token, year, idPaese, idCodice must match getConsumi.
            Me.InvokeAsync("getConsumi", New Object() {token, year, idPaese, idCodice}, Me.getConsumiOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for getConsumi.
        ''' </summary>
        Private Sub OngetConsumiOperationCompleted(ByVal arg As Object)
            ' Skips the work when nothing is subscribed.
            If (Not (Me.getConsumiCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the consumption result for the getConsumiCompleted subscribers.
                RaiseEvent getConsumiCompleted(Me, New getConsumiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getConsumiByMonth(ByVal token As String, ByVal year As String, ByVal month As String, ByVal idPaese As String, ByVal idCodice As String) As <System.Xml.Serialization.XmlElementAttribute("getConsumiByMonthReturn")> fatelwV2Return
            ' Adds month, as a string, between year and the identifiers. Swapping year and month
            ' here would silently send each value under the other name.
            Dim results() As Object = Me.Invoke("getConsumiByMonth", New Object() {token, year, month, idPaese, idCodice})
            ' Element 0 is the getConsumiByMonthReturn value.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getConsumiByMonthAsync(ByVal token As String, ByVal year As String, ByVal month As String, ByVal idPaese As String, ByVal idCodice As String)
            ' Short form with no user state.
            Me.getConsumiByMonthAsync(token, year, month, idPaese, idCodice, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getConsumiByMonthAsync(ByVal token As String, ByVal year As String, ByVal month As String, ByVal idPaese As String, ByVal idCodice As String, ByVal userState As Object)
            ' Lazy delegate creation, reused on later calls.
            If (Me.getConsumiByMonthOperationCompleted Is Nothing) Then
                Me.getConsumiByMonthOperationCompleted = AddressOf Me.OngetConsumiByMonthOperationCompleted
            End If
            ' Same five-value order as the blocking getConsumiByMonth.
            Me.InvokeAsync("getConsumiByMonth", New Object() {token, year, month, idPaese, idCodice}, Me.getConsumiByMonthOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the finished call's data for the monthly consumption request.
        ''' </summary>
        Private Sub OngetConsumiByMonthOperationCompleted(ByVal arg As Object)
            ' Returns early without subscribers.
            If (Not (Me.getConsumiByMonthCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised once per completed call with the typed result.
                RaiseEvent getConsumiByMonthCompleted(Me, New getConsumiByMonthCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function insFatture(ByVal token As String, ByVal idAzienda As String, ByVal quantita As Integer, ByVal prodotto As String, ByVal matricola As String, ByVal cadi As String) As <System.Xml.Serialization.XmlElementAttribute("insFattureReturn")> fatelwV2Return
            ' quantita is an Integer and is written as an XML int. Values outside the Int32 range
            ' cannot be passed, and zero or negative amounts go out without any local check.
            Dim results() As Object = Me.Invoke("insFatture", New Object() {token, idAzienda, quantita, prodotto, matricola, cadi})
            ' Result of the insert, read from insFattureReturn.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub insFattureAsync(ByVal token As String, ByVal idAzienda As String, ByVal quantita As Integer, ByVal prodotto As String, ByVal matricola As String, ByVal cadi As String)
            ' Supplies Nothing as userState.
            Me.insFattureAsync(token, idAzienda, quantita, prodotto, matricola, cadi, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub insFattureAsync(ByVal token As String, ByVal idAzienda As String, ByVal quantita As Integer, ByVal prodotto As String, ByVal matricola As String, ByVal cadi As String, ByVal userState As Object)
            ' Creates the cached delegate on first asynchronous use.
            If (Me.insFattureOperationCompleted Is Nothing) Then
                Me.insFattureOperationCompleted = AddressOf Me.OninsFattureOperationCompleted
            End If
            ' Six positional values matching insFatture. quantita is boxed into the Object array
            ' and serialized as an int.
            Me.InvokeAsync("insFatture", New Object() {token, idAzienda, quantita, prodotto, matricola, cadi}, Me.insFattureOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for insFatture.
        ''' </summary>
        Private Sub OninsFattureOperationCompleted(ByVal arg As Object)
            ' No handler means the outcome is discarded.
            If (Not (Me.insFattureCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On failure, Error holds the exception instead of a thrown SoapException.
                RaiseEvent insFattureCompleted(Me, New insFattureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function insSubfornitura(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal cedente As fatelwV2Cedente, ByVal invioCredenziali As String, ByVal idSige As Integer) As <System.Xml.Serialization.XmlElementAttribute("insSubfornituraReturn")> fatelwV2Return
            ' cedente is a complex fatelwV2Cedente object that XmlSerializer writes as a nested
            ' element from its public members. idSige is an Integer and goes out as an XML int.
            Dim results() As Object = Me.Invoke("insSubfornitura", New Object() {token, idPaese, idCodice, cedente, invioCredenziali, idSige})
            ' Element 0 is the insSubfornituraReturn value.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub insSubfornituraAsync(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal cedente As fatelwV2Cedente, ByVal invioCredenziali As String, ByVal idSige As Integer)
            ' Forwards the same cedente reference with a Nothing user state.
            Me.insSubfornituraAsync(token, idPaese, idCodice, cedente, invioCredenziali, idSige, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub insSubfornituraAsync(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal cedente As fatelwV2Cedente, ByVal invioCredenziali As String, ByVal idSige As Integer, ByVal userState As Object)
            ' Delegate cached per instance.
            If (Me.insSubfornituraOperationCompleted Is Nothing) Then
                Me.insSubfornituraOperationCompleted = AddressOf Me.OninsSubfornituraOperationCompleted
            End If
            ' The order puts cedente fourth and idSige last, matching insSubfornitura.
            Me.InvokeAsync("insSubfornitura", New Object() {token, idPaese, idCodice, cedente, invioCredenziali, idSige}, Me.insSubfornituraOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for insSubfornitura.
        ''' </summary>
        Private Sub OninsSubfornituraOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers before building arguments.
            If (Not (Me.insSubfornituraCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the insertion outcome to insSubfornituraCompleted handlers.
                RaiseEvent insSubfornituraCompleted(Me, New insSubfornituraCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function updSubfornitura(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal cedente As fatelwV2Cedente, ByVal invioCredenziali As String) As <System.Xml.Serialization.XmlElementAttribute("updSubfornituraReturn")> fatelwV2Return
            ' The same shape as insSubfornitura but without idSige, so the array holds five values
            ' instead of six.
            Dim results() As Object = Me.Invoke("updSubfornitura", New Object() {token, idPaese, idCodice, cedente, invioCredenziali})
            ' Reads the updSubfornituraReturn element.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub updSubfornituraAsync(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal cedente As fatelwV2Cedente, ByVal invioCredenziali As String)
            ' Short overload with a Nothing state.
            Me.updSubfornituraAsync(token, idPaese, idCodice, cedente, invioCredenziali, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updSubfornituraAsync(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal cedente As fatelwV2Cedente, ByVal invioCredenziali As String, ByVal userState As Object)
            ' Lazily creates and caches the delegate.
            If (Me.updSubfornituraOperationCompleted Is Nothing) Then
                Me.updSubfornituraOperationCompleted = AddressOf Me.OnupdSubfornituraOperationCompleted
            End If
            ' Five positional values matching updSubfornitura.
            Me.InvokeAsync("updSubfornitura", New Object() {token, idPaese, idCodice, cedente, invioCredenziali}, Me.updSubfornituraOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for updSubfornitura.
        ''' </summary>
        Private Sub OnupdSubfornituraOperationCompleted(ByVal arg As Object)
            ' Nothing is raised without a handler.
            If (Not (Me.updSubfornituraCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the framework data into the typed update arguments.
                RaiseEvent updSubfornituraCompleted(Me, New updSubfornituraCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function billing_pwdchange(ByVal token As String, ByVal amCodice As String, ByVal MailAddress As String, ByVal target As String, ByVal user As String, ByVal password As String) As <System.Xml.Serialization.XmlElementAttribute("billing_pwdchangeReturn")> fatelwV2Return
            ' All six strings, including user and password, are written into the SOAP body exactly
            ' as passed. No check or transformation happens here.
            Dim results() As Object = Me.Invoke("billing_pwdchange", New Object() {token, amCodice, MailAddress, target, user, password})
            ' Element 0 comes from billing_pwdchangeReturn.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub billing_pwdchangeAsync(ByVal token As String, ByVal amCodice As String, ByVal MailAddress As String, ByVal target As String, ByVal user As String, ByVal password As String)
            ' Supplies Nothing as userState.
            Me.billing_pwdchangeAsync(token, amCodice, MailAddress, target, user, password, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub billing_pwdchangeAsync(ByVal token As String, ByVal amCodice As String, ByVal MailAddress As String, ByVal target As String, ByVal user As String, ByVal password As String, ByVal userState As Object)
            ' One delegate per proxy, created on first use.
            If (Me.billing_pwdchangeOperationCompleted Is Nothing) Then
                Me.billing_pwdchangeOperationCompleted = AddressOf Me.Onbilling_pwdchangeOperationCompleted
            End If
            ' The order token, amCodice, MailAddress, target, user, password must match
            ' billing_pwdchange.
            Me.InvokeAsync("billing_pwdchange", New Object() {token, amCodice, MailAddress, target, user, password}, Me.billing_pwdchangeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for billing_pwdchange.
        ''' </summary>
        Private Sub Onbilling_pwdchangeOperationCompleted(ByVal arg As Object)
            ' Returns early when no handler is subscribed.
            If (Not (Me.billing_pwdchangeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Delivers the password-change result, error or cancellation to subscribers.
                RaiseEvent billing_pwdchangeCompleted(Me, New billing_pwdchangeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function billing_pwdchange_partner(ByVal token As String, ByVal CodiceSige As String, ByVal MailAddress As String, ByVal password As String) As <System.Xml.Serialization.XmlElementAttribute("billing_pwdchange_partnerReturn")> fatelwV2Return
            ' A narrower variant keyed by CodiceSige that sends four strings, with the password
            ' passed as given.
            Dim results() As Object = Me.Invoke("billing_pwdchange_partner", New Object() {token, CodiceSige, MailAddress, password})
            ' Reads the billing_pwdchange_partnerReturn value from element 0.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub billing_pwdchange_partnerAsync(ByVal token As String, ByVal CodiceSige As String, ByVal MailAddress As String, ByVal password As String)
            ' Forwards with a Nothing user state.
            Me.billing_pwdchange_partnerAsync(token, CodiceSige, MailAddress, password, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub billing_pwdchange_partnerAsync(ByVal token As String, ByVal CodiceSige As String, ByVal MailAddress As String, ByVal password As String, ByVal userState As Object)
            ' Cached per instance like the other completion delegates, and created on the first
            ' asynchronous call.
            If (Me.billing_pwdchange_partnerOperationCompleted Is Nothing) Then
                Me.billing_pwdchange_partnerOperationCompleted = AddressOf Me.Onbilling_pwdchange_partnerOperationCompleted
            End If
            ' Four positional values in the same order as the blocking billing_pwdchange_partner,
            ' then returns immediately.
            Me.InvokeAsync("billing_pwdchange_partner", New Object() {token, CodiceSige, MailAddress, password}, Me.billing_pwdchange_partnerOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
