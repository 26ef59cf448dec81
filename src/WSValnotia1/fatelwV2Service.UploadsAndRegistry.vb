Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSValnotia1
    
    Partial Public Class fatelwV2Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event getNotificationFileLICompleted As getNotificationFileLICompletedEventHandler
        
        '''<remarks/>
        Public Event getNotificationFileNSOCompleted As getNotificationFileNSOCompletedEventHandler
        
        '''<remarks/>
        Public Event getNotificationFileOPCCompleted As getNotificationFileOPCCompletedEventHandler
        
        '''<remarks/>
        Public Event disconnectCompleted As disconnectCompletedEventHandler
        
        '''<remarks/>
        Public Event connectCompleted As connectCompletedEventHandler
        
        '''<remarks/>
        Public Event getStateCompleted As getStateCompletedEventHandler
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function sendDocumentsAsync(ByVal token As String, ByVal fileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal file() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal hashFile() As Byte, ByVal isLast As Boolean) As <System.Xml.Serialization.XmlElementAttribute("sendDocumentsAsyncReturn")> fatelwV2Return
            ' Invoke finds the operation by this name among the class's methods, serializes the
            ' array by position against that method's parameters, and blocks until the response
            ' arrives. A SOAP fault surfaces as an exception, not as a returned value. The service
            ' operation is itself called sendDocumentsAsync, which is why its event-based wrapper
            ' below is named sendDocumentsAsyncAsync.
            Dim results() As Object = Me.Invoke("sendDocumentsAsync", New Object() {token, fileName, file, hashFile, isLast})
            ' The return value sits at index 0, followed by any ByRef values, and this operation
            ' declares none. If the response carried no value, CType yields Nothing. If the
            ' element deserialized to another type, CType throws.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub sendDocumentsAsyncAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal isLast As Boolean)
            ' With Nothing as the user state, a subscriber cannot tell this call's completion
            ' apart from other concurrent calls through UserState.
            Me.sendDocumentsAsyncAsync(token, fileName, file, hashFile, isLast, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub sendDocumentsAsyncAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal isLast As Boolean, ByVal userState As Object)
            ' The callback delegate is created on the first asynchronous call and kept in this
            ' field, so every later call reuses the same instance instead of allocating a new one.
            If (Me.sendDocumentsAsyncOperationCompleted Is Nothing) Then
                ' AddressOf binds the handler of this client instance, so completions come back
                ' through OnsendDocumentsAsyncOperationCompleted and not through any other
                ' operation's handler.
                Me.sendDocumentsAsyncOperationCompleted = AddressOf Me.OnsendDocumentsAsyncOperationCompleted
            End If
            ' InvokeAsync returns at once, using the same argument order as the blocking call. The
            ' outcome later reaches the cached callback as an InvokeCompletedEventArgs that
            ' carries userState unchanged.
            Me.InvokeAsync("sendDocumentsAsync", New Object() {token, fileName, file, hashFile, isLast}, Me.sendDocumentsAsyncOperationCompleted, userState)
        End Sub
        
        Private Sub OnsendDocumentsAsyncOperationCompleted(ByVal arg As Object)
            ' Not applies to the whole Is test, so the body runs only while at least one handler
            ' is attached. With no subscribers the result, including any error, is discarded
            ' without being reported.
            If (Not (Me.sendDocumentsAsyncCompletedEvent) Is Nothing) Then
                ' arg is the InvokeCompletedEventArgs that InvokeAsync passes to the callback
                ' registered above, which is why the cast is needed to reach Results and Error.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are forwarded rather than thrown here, so a failed
                ' asynchronous upload reaches subscribers through the event instead of as an
                ' exception on this thread.
                RaiseEvent sendDocumentsAsyncCompleted(Me, New sendDocumentsAsyncCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function sendDocumentsDF(ByVal token As String, ByVal fileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal file() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal hashFile() As Byte, ByVal isLast As Boolean) As <System.Xml.Serialization.XmlElementAttribute("sendDocumentsDFReturn")> fatelwV2Return
            ' Takes the same five values as sendDocumentsAsync in the same order: token, fileName,
            ' file, hashFile and isLast. Both byte arrays travel as base64 text because their
            ' parameters carry the base64Binary data type.
            Dim results() As Object = Me.Invoke("sendDocumentsDF", New Object() {token, fileName, file, hashFile, isLast})
            ' Deserialization reads the sendDocumentsDFReturn element named on the return type, so
            ' that name has to match the service's response.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub sendDocumentsDFAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal isLast As Boolean)
            ' Forwards to the six-argument overload, adding Nothing as the user state.
            Me.sendDocumentsDFAsync(token, fileName, file, hashFile, isLast, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub sendDocumentsDFAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal isLast As Boolean, ByVal userState As Object)
            ' Each operation has its own cached delegate field, so DF completions are never routed
            ' to another operation's event.
            If (Me.sendDocumentsDFOperationCompleted Is Nothing) Then
                Me.sendDocumentsDFOperationCompleted = AddressOf Me.OnsendDocumentsDFOperationCompleted
            End If
            ' isLast is passed through as given. The client neither splits the file nor checks
            ' hashFile against it, so the order and framing of any multi-part upload rest with the
            ' caller.
            Me.InvokeAsync("sendDocumentsDF", New Object() {token, fileName, file, hashFile, isLast}, Me.sendDocumentsDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnsendDocumentsDFOperationCompleted(ByVal arg As Object)
            ' Skips building the typed arguments when nothing listens to sendDocumentsDFCompleted.
            If (Not (Me.sendDocumentsDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied across unchanged into the
                ' DF-specific event arguments.
                RaiseEvent sendDocumentsDFCompleted(Me, New sendDocumentsDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function sendDocumentsLI(ByVal token As String, ByVal fileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal file() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal hashFile() As Byte, ByVal isLast As Boolean) As <System.Xml.Serialization.XmlElementAttribute("sendDocumentsLIReturn")> fatelwV2Return
            ' The LI upload follows the same argument layout as the DF and sendDocumentsAsync
            ' uploads. Only the operation name and the response element, sendDocumentsLIReturn,
            ' differ, so a mistyped name string would send the file to a different operation.
            Dim results() As Object = Me.Invoke("sendDocumentsLI", New Object() {token, fileName, file, hashFile, isLast})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub sendDocumentsLIAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal isLast As Boolean)
            ' Forwards with a Nothing user state.
            Me.sendDocumentsLIAsync(token, fileName, file, hashFile, isLast, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub sendDocumentsLIAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal isLast As Boolean, ByVal userState As Object)
            ' The delegate is cached lazily, just as for the other uploads.
            If (Me.sendDocumentsLIOperationCompleted Is Nothing) Then
                Me.sendDocumentsLIOperationCompleted = AddressOf Me.OnsendDocumentsLIOperationCompleted
            End If
            ' The argument array has to list the values in the parameter order of sendDocumentsLI,
            ' because Invoke matches them by position and not by name.
            Me.InvokeAsync("sendDocumentsLI", New Object() {token, fileName, file, hashFile, isLast}, Me.sendDocumentsLIOperationCompleted, userState)
        End Sub
        
        Private Sub OnsendDocumentsLIOperationCompleted(ByVal arg As Object)
            ' The event is raised only when sendDocumentsLICompleted has subscribers.
            If (Not (Me.sendDocumentsLICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed LI upload reaches subscribers as the Error property, not as a thrown
                ' exception.
                RaiseEvent sendDocumentsLICompleted(Me, New sendDocumentsLICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function sendDocumentsFP(ByVal token As String, ByVal fileName As String, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal file() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal hashFile() As Byte, ByVal isLast As Boolean, ByVal stato As String) As <System.Xml.Serialization.XmlElementAttribute("sendDocumentsFPReturn")> fatelwV2Return
            ' FP adds a sixth value, stato, after isLast. The array keeps it last so it lines up
            ' with the sixth declared parameter.
            Dim results() As Object = Me.Invoke("sendDocumentsFP", New Object() {token, fileName, file, hashFile, isLast, stato})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub sendDocumentsFPAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal isLast As Boolean, ByVal stato As String)
            ' Nothing is placed after stato, so it lands in the userState position of the
            ' seven-argument overload.
            Me.sendDocumentsFPAsync(token, fileName, file, hashFile, isLast, stato, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub sendDocumentsFPAsync(ByVal token As String, ByVal fileName As String, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal isLast As Boolean, ByVal stato As String, ByVal userState As Object)
            ' The FP completion delegate is created once and reused.
            If (Me.sendDocumentsFPOperationCompleted Is Nothing) Then
                Me.sendDocumentsFPOperationCompleted = AddressOf Me.OnsendDocumentsFPOperationCompleted
            End If
            ' The stato string is sent unchanged as part of the asynchronous request.
            Me.InvokeAsync("sendDocumentsFP", New Object() {token, fileName, file, hashFile, isLast, stato}, Me.sendDocumentsFPOperationCompleted, userState)
        End Sub
        
        Private Sub OnsendDocumentsFPOperationCompleted(ByVal arg As Object)
            ' The handler does no work unless sendDocumentsFPCompleted has a handler attached.
            If (Not (Me.sendDocumentsFPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed FP arguments receive the raw results array, the error, the
                ' cancellation flag and the caller's state.
                RaiseEvent sendDocumentsFPCompleted(Me, New sendDocumentsFPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function setCompleted(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal id() As String) As <System.Xml.Serialization.XmlElementAttribute("setCompletedReturn")> fatelwV2Return
            ' The id array is serialized under id, with each entry written as an unqualified item
            ' element. For example, {"7", "9"} produces two item children, one holding 7 and one
            ' holding 9, after the token.
            Dim results() As Object = Me.Invoke("setCompleted", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub setCompletedAsync(ByVal token As String, ByVal id() As String)
            ' Forwards the token and the id array with no user state.
            Me.setCompletedAsync(token, id, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub setCompletedAsync(ByVal token As String, ByVal id() As String, ByVal userState As Object)
            ' Caches the setCompleted callback on first use.
            If (Me.setCompletedOperationCompleted Is Nothing) Then
                Me.setCompletedOperationCompleted = AddressOf Me.OnsetCompletedOperationCompleted
            End If
            ' The same id array instance goes into the request, and it is serialized when the
            ' asynchronous request is sent.
            Me.InvokeAsync("setCompleted", New Object() {token, id}, Me.setCompletedOperationCompleted, userState)
        End Sub
        
        Private Sub OnsetCompletedOperationCompleted(ByVal arg As Object)
            ' Completion is dropped when no one listens to setCompletedCompleted.
            If (Not (Me.setCompletedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome in setCompletedCompletedEventArgs for subscribers.
                RaiseEvent setCompletedCompleted(Me, New setCompletedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getCedente(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String) As <System.Xml.Serialization.XmlElementAttribute("getCedenteReturn")> fatelwV2Return
            ' idPaese and idCodice are sent as plain strings in that order after the token.
            ' Nothing on this side validates or trims them.
            Dim results() As Object = Me.Invoke("getCedente", New Object() {token, idPaese, idCodice})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getCedenteAsync(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String)
            ' Forwards the two identifiers with no user state.
            Me.getCedenteAsync(token, idPaese, idCodice, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getCedenteAsync(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal userState As Object)
            ' Lazily stores the getCedente completion delegate.
            If (Me.getCedenteOperationCompleted Is Nothing) Then
                Me.getCedenteOperationCompleted = AddressOf Me.OngetCedenteOperationCompleted
            End If
            ' The asynchronous form sends the same three values as the blocking getCedente.
            Me.InvokeAsync("getCedente", New Object() {token, idPaese, idCodice}, Me.getCedenteOperationCompleted, userState)
        End Sub
        
        Private Sub OngetCedenteOperationCompleted(ByVal arg As Object)
            ' Raises getCedenteCompleted only when it has handlers.
            If (Not (Me.getCedenteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getCedenteCompleted(Me, New getCedenteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function insCedente(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal cedente As fatelwV2Cedente) As <System.Xml.Serialization.XmlElementAttribute("insCedenteReturn")> fatelwV2Return
            ' The fatelwV2Cedente object is serialized by XmlSerializer into the request body,
            ' following that type's own serialization attributes, after the two identifier
            ' strings.
            Dim results() As Object = Me.Invoke("insCedente", New Object() {token, idPaese, idCodice, cedente})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub insCedenteAsync(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal cedente As fatelwV2Cedente)
            ' Forwards the cedente object with a Nothing user state.
            Me.insCedenteAsync(token, idPaese, idCodice, cedente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub insCedenteAsync(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal cedente As fatelwV2Cedente, ByVal userState As Object)
            ' Creates the insCedente delegate once and keeps it.
            If (Me.insCedenteOperationCompleted Is Nothing) Then
                Me.insCedenteOperationCompleted = AddressOf Me.OninsCedenteOperationCompleted
            End If
            ' The cedente argument is serialized when the request is sent, not when this call is
            ' made.
            Me.InvokeAsync("insCedente", New Object() {token, idPaese, idCodice, cedente}, Me.insCedenteOperationCompleted, userState)
        End Sub
        
        Private Sub OninsCedenteOperationCompleted(ByVal arg As Object)
            ' The insCedenteCompleted subscriber check guards the cast and the raise.
            If (Not (Me.insCedenteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent insCedenteCompleted(Me, New insCedenteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function updCedente(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal cedente As fatelwV2Cedente) As <System.Xml.Serialization.XmlElementAttribute("updCedenteReturn")> fatelwV2Return
            ' Takes exactly the same parameters as insCedente, and only the operation name tells
            ' the two writes apart. Swapping the strings would silently run the other operation.
            Dim results() As Object = Me.Invoke("updCedente", New Object() {token, idPaese, idCodice, cedente})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub updCedenteAsync(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal cedente As fatelwV2Cedente)
            ' Forwards with no user state.
            Me.updCedenteAsync(token, idPaese, idCodice, cedente, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updCedenteAsync(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal cedente As fatelwV2Cedente, ByVal userState As Object)
            ' The update's completion delegate is cached in its own field.
            If (Me.updCedenteOperationCompleted Is Nothing) Then
                Me.updCedenteOperationCompleted = AddressOf Me.OnupdCedenteOperationCompleted
            End If
            ' Sends the same four values as the blocking updCedente.
            Me.InvokeAsync("updCedente", New Object() {token, idPaese, idCodice, cedente}, Me.updCedenteOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdCedenteOperationCompleted(ByVal arg As Object)
            ' Raises updCedenteCompleted only when someone listens.
            If (Not (Me.updCedenteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent updCedenteCompleted(Me, New updCedenteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function updCedenteProgInvio(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal cedente As fatelwV2Cedente, ByVal progressivoInvio As String) As <System.Xml.Serialization.XmlElementAttribute("updCedenteProgInvio")> fatelwV2Return
            ' The response element for this operation is named updCedenteProgInvio, without the
            ' Return suffix the other operations use. The deserializer looks for exactly that
            ' name. progressivoInvio is a String that goes last, after the cedente object.
            Dim results() As Object = Me.Invoke("updCedenteProgInvio", New Object() {token, idPaese, idCodice, cedente, progressivoInvio})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub updCedenteProgInvioAsync(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal cedente As fatelwV2Cedente, ByVal progressivoInvio As String)
            ' Forwards the five values and appends Nothing as the user state.
            Me.updCedenteProgInvioAsync(token, idPaese, idCodice, cedente, progressivoInvio, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub updCedenteProgInvioAsync(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal cedente As fatelwV2Cedente, ByVal progressivoInvio As String, ByVal userState As Object)
            ' Caches the delegate for updCedenteProgInvio completions.
            If (Me.updCedenteProgInvioOperationCompleted Is Nothing) Then
                Me.updCedenteProgInvioOperationCompleted = AddressOf Me.OnupdCedenteProgInvioOperationCompleted
            End If
            ' Argument order: token, idPaese, idCodice, cedente, then progressivoInvio, matching
            ' the blocking call.
            Me.InvokeAsync("updCedenteProgInvio", New Object() {token, idPaese, idCodice, cedente, progressivoInvio}, Me.updCedenteProgInvioOperationCompleted, userState)
        End Sub
        
        Private Sub OnupdCedenteProgInvioOperationCompleted(ByVal arg As Object)
            ' The handler does nothing when no handler is attached.
            If (Not (Me.updCedenteProgInvioCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent updCedenteProgInvioCompleted(Me, New updCedenteProgInvioCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function insConsumi(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal anno As Integer, ByVal qta As Integer) As <System.Xml.Serialization.XmlElementAttribute("insConsumiReturn")> fatelwV2Return
            ' anno and qta are Integers that are boxed into the Object array and written as XML
            ' integer text. For example, qta 5 is sent as 5.
            Dim results() As Object = Me.Invoke("insConsumi", New Object() {token, idPaese, idCodice, anno, qta})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub insConsumiAsync(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal anno As Integer, ByVal qta As Integer)
            ' Forwards the two integers with no user state.
            Me.insConsumiAsync(token, idPaese, idCodice, anno, qta, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub insConsumiAsync(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal anno As Integer, ByVal qta As Integer, ByVal userState As Object)
            ' Lazily binds OninsConsumiOperationCompleted.
            If (Me.insConsumiOperationCompleted Is Nothing) Then
                Me.insConsumiOperationCompleted = AddressOf Me.OninsConsumiOperationCompleted
            End If
            ' The boxed integers are serialized when the asynchronous request goes out.
            Me.InvokeAsync("insConsumi", New Object() {token, idPaese, idCodice, anno, qta}, Me.insConsumiOperationCompleted, userState)
        End Sub
        
        Private Sub OninsConsumiOperationCompleted(ByVal arg As Object)
            ' The insConsumiCompleted event fires only when it has subscribers.
            If (Not (Me.insConsumiCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent insConsumiCompleted(Me, New insConsumiCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getAziMaster(ByVal token As String) As <System.Xml.Serialization.XmlElementAttribute("getAziMasterReturn")> fatelwV2Return
            ' The token is the only input, sent as a one-element array.
            Dim results() As Object = Me.Invoke("getAziMaster", New Object() {token})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getAziMasterAsync(ByVal token As String)
            ' Forwards the token with no user state.
            Me.getAziMasterAsync(token, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getAziMasterAsync(ByVal token As String, ByVal userState As Object)
            ' Caches the getAziMaster callback on first use.
            If (Me.getAziMasterOperationCompleted Is Nothing) Then
                Me.getAziMasterOperationCompleted = AddressOf Me.OngetAziMasterOperationCompleted
            End If
            ' Sends the same single-element array as the blocking call.
            Me.InvokeAsync("getAziMaster", New Object() {token}, Me.getAziMasterOperationCompleted, userState)
        End Sub
        
        Private Sub OngetAziMasterOperationCompleted(ByVal arg As Object)
            ' Completion is ignored while getAziMasterCompleted has no handler.
            If (Not (Me.getAziMasterCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getAziMasterCompleted(Me, New getAziMasterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getUtente(ByVal userName As String, ByVal password As String) As <System.Xml.Serialization.XmlElementAttribute("getUtenteReturn")> fatelwV2Return
            ' Takes a user name and password instead of a token. Both are written as string
            ' elements of the request body in that order.
            Dim results() As Object = Me.Invoke("getUtente", New Object() {userName, password})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getUtenteAsync(ByVal userName As String, ByVal password As String)
            ' Forwards the credentials with a Nothing user state.
            Me.getUtenteAsync(userName, password, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub getUtenteAsync(ByVal userName As String, ByVal password As String, ByVal userState As Object)
            ' Creates the getUtente completion delegate once.
            If (Me.getUtenteOperationCompleted Is Nothing) Then
                Me.getUtenteOperationCompleted = AddressOf Me.OngetUtenteOperationCompleted
            End If
            ' The asynchronous request carries the same two strings as the blocking getUtente.
            Me.InvokeAsync("getUtente", New Object() {userName, password}, Me.getUtenteOperationCompleted, userState)
        End Sub
        
        Private Sub OngetUtenteOperationCompleted(ByVal arg As Object)
            ' Raises getUtenteCompleted only when it has handlers.
            If (Not (Me.getUtenteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getUtenteCompleted(Me, New getUtenteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getHub(ByVal userName As String, ByVal password As String) As <System.Xml.Serialization.XmlElementAttribute("getHubReturn")> fatelwV2Return
            ' Takes the same two inputs as getUtente but calls the getHub operation, and the
            ' result is read from the getHubReturn element.
            Dim results() As Object = Me.Invoke("getHub", New Object() {userName, password})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        '''<remarks/>
        Public Overloads Sub getHubAsync(ByVal userName As String, ByVal password As String)
            ' Forwards the user name and password to the three-argument overload, with Nothing as
            ' the user state.
            Me.getHubAsync(userName, password, Nothing)
        End Sub
        
    End Class
    
End Namespace
