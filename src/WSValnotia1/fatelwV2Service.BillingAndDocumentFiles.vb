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
        
        ''' <summary>
        ''' Completion callback that InvokeAsync runs for billing_pwdchange_partner. The framework
        ''' posts it through the AsyncOperation created for that call, so it normally runs on the
        ''' synchronization context that was current when the async call started, such as a UI
        ''' thread.
        ''' </summary>
        Private Sub Onbilling_pwdchange_partnerOperationCompleted(ByVal arg As Object)
            ' billing_pwdchange_partnerCompletedEvent is the hidden backing field Visual Basic
            ' generates for the event. It is Nothing while no handler is attached, so in that case
            ' no event-args object is built and the result is dropped.
            If (Not (Me.billing_pwdchange_partnerCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands its callback an InvokeCompletedEventArgs as a plain
                ' Object, which is why a direct CType is enough here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array, the Error, the Cancelled flag and the caller's UserState
                ' are passed on unchanged. A failed call therefore surfaces through Error on the
                ' event, not as an exception on this thread.
                RaiseEvent billing_pwdchange_partnerCompleted(Me, New billing_pwdchange_partnerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' RPC-style, literal-encoded operation with an empty SOAPAction header. Request and
        ''' response wrappers both sit in the service namespace, and the return part is serialized
        ''' under the element name given on the return type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function billing_flactivechange_master(ByVal token As String, ByVal master As String, ByVal attivo As String, ByVal password As String) As <System.Xml.Serialization.XmlElementAttribute("billing_flactivechange_masterReturn")> fatelwV2Return
            ' Invoke finds this method's SOAP metadata by the name string, so the string must stay
            ' identical to the method name. It serializes the array positionally against the
            ' parameter list, so the order must match the signature. SOAP faults come back as a
            ' SoapException and transport failures as a WebException.
            Dim results() As Object = Me.Invoke("billing_flactivechange_master", New Object() {token, master, attivo, password})
            ' Element 0 of the result array is the operation's return value. Under Option Strict
            ' Off the CType is a plain conversion, and a missing return element comes through as
            ' Nothing.
            Return CType(results(0),fatelwV2Return)
        End Function
        
        ''' <summary>
        ''' Convenience overload that starts the call with no user state. Such a call cannot be
        ''' singled out later through CancelAsync, which matches pending calls by their user state.
        ''' </summary>
        Public Overloads Sub billing_flactivechange_masterAsync(ByVal token As String, ByVal master As String, ByVal attivo As String, ByVal password As String)
            Me.billing_flactivechange_masterAsync(token, master, attivo, password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Main asynchronous entry point. It returns as soon as the request is queued, and the
        ''' result arrives only through billing_flactivechange_masterCompleted.
        ''' </summary>
        Public Overloads Sub billing_flactivechange_masterAsync(ByVal token As String, ByVal master As String, ByVal attivo As String, ByVal password As String, ByVal userState As Object)
            ' The completion delegate is created only on the first asynchronous call and then
            ' reused by every later one. All calls for this operation therefore route to the same
            ' handler.
            If (Me.billing_flactivechange_masterOperationCompleted Is Nothing) Then
                Me.billing_flactivechange_masterOperationCompleted = AddressOf Me.Onbilling_flactivechange_masterOperationCompleted
            End If
            ' The argument array must use the same order as the synchronous call, because
            ' InvokeAsync serializes it against the same method metadata.
            Me.InvokeAsync("billing_flactivechange_master", New Object() {token, master, attivo, password}, Me.billing_flactivechange_masterOperationCompleted, userState)
        End Sub
        
        Private Sub Onbilling_flactivechange_masterOperationCompleted(ByVal arg As Object)
            ' The handler for billing_flactivechange_master follows the same rule: with no
            ' subscriber on the event, the completed result is discarded.
            If (Not (Me.billing_flactivechange_masterCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent billing_flactivechange_masterCompleted(Me, New billing_flactivechange_masterCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The ids array is written as a wrapper element with one unqualified item child per entry.
        ''' For example, {"A1","B2"} becomes two item elements in that order, and an empty array
        ''' produces the wrapper with no items.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function billing_getfiles(ByVal token As String, <System.Xml.Serialization.XmlArrayItemAttribute("item", Form:=System.Xml.Schema.XmlSchemaForm.Unqualified)> ByVal ids() As String, ByVal servizio As String, ByVal password As String) As <System.Xml.Serialization.XmlElementAttribute("billing_getfilesReturn")> fatelwV2Return
            ' Four arguments are sent in signature order: token, ids, servizio and password. The
            ' array reference is passed to the serializer as it is.
            Dim results() As Object = Me.Invoke("billing_getfiles", New Object() {token, ids, servizio, password})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        ''' <summary>
        ''' Starts billing_getfiles without a user state, which is sufficient when only one call is
        ''' outstanding or calls need not be told apart.
        ''' </summary>
        Public Overloads Sub billing_getfilesAsync(ByVal token As String, ByVal ids() As String, ByVal servizio As String, ByVal password As String)
            Me.billing_getfilesAsync(token, ids, servizio, password, Nothing)
        End Sub
        
        ''' <summary>
        ''' Supply a distinct userState for each concurrent billing_getfiles call, so that each
        ''' completion event can be matched to its request.
        ''' </summary>
        Public Overloads Sub billing_getfilesAsync(ByVal token As String, ByVal ids() As String, ByVal servizio As String, ByVal password As String, ByVal userState As Object)
            ' The delegate field is set once, then shared by every billing_getfiles call made on
            ' this proxy instance.
            If (Me.billing_getfilesOperationCompleted Is Nothing) Then
                Me.billing_getfilesOperationCompleted = AddressOf Me.Onbilling_getfilesOperationCompleted
            End If
            Me.InvokeAsync("billing_getfiles", New Object() {token, ids, servizio, password}, Me.billing_getfilesOperationCompleted, userState)
        End Sub
        
        Private Sub Onbilling_getfilesOperationCompleted(ByVal arg As Object)
            ' The event fires only if someone has subscribed before completion. A handler attached
            ' after the response has been processed never sees that result.
            If (Not (Me.billing_getfilesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent billing_getfilesCompleted(Me, New billing_getfilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Alongside five strings, this operation sends a fatelwV2Cedente object. XmlSerializer
        ''' expands that object into nested child elements, so its public members determine the
        ''' request shape.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function coordinator_subfornitura(ByVal token As String, ByVal idMaster As String, ByVal idPaese As String, ByVal idCodice As String, ByVal cedente As fatelwV2Cedente, ByVal invioCredenziali As String) As <System.Xml.Serialization.XmlElementAttribute("coordinator_subfornituraReturn")> fatelwV2Return
            ' Six arguments are sent, in signature order, with cedente fourth from the end. A
            ' Nothing cedente is handed to the serializer as is.
            Dim results() As Object = Me.Invoke("coordinator_subfornitura", New Object() {token, idMaster, idPaese, idCodice, cedente, invioCredenziali})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        ''' <summary>
        ''' Forwards all six operation arguments and adds Nothing as the user state.
        ''' </summary>
        Public Overloads Sub coordinator_subfornituraAsync(ByVal token As String, ByVal idMaster As String, ByVal idPaese As String, ByVal idCodice As String, ByVal cedente As fatelwV2Cedente, ByVal invioCredenziali As String)
            Me.coordinator_subfornituraAsync(token, idMaster, idPaese, idCodice, cedente, invioCredenziali, Nothing)
        End Sub
        
        Public Overloads Sub coordinator_subfornituraAsync(ByVal token As String, ByVal idMaster As String, ByVal idPaese As String, ByVal idCodice As String, ByVal cedente As fatelwV2Cedente, ByVal invioCredenziali As String, ByVal userState As Object)
            If (Me.coordinator_subfornituraOperationCompleted Is Nothing) Then
                Me.coordinator_subfornituraOperationCompleted = AddressOf Me.Oncoordinator_subfornituraOperationCompleted
            End If
            ' The argument array mirrors the one used by the synchronous coordinator_subfornitura
            ' exactly, so changing one without the other would make the two paths send different
            ' requests.
            Me.InvokeAsync("coordinator_subfornitura", New Object() {token, idMaster, idPaese, idCodice, cedente, invioCredenziali}, Me.coordinator_subfornituraOperationCompleted, userState)
        End Sub
        
        Private Sub Oncoordinator_subfornituraOperationCompleted(ByVal arg As Object)
            ' With no subscribers, the handler returns without building
            ' coordinator_subfornituraCompletedEventArgs.
            If (Not (Me.coordinator_subfornituraCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent coordinator_subfornituraCompleted(Me, New coordinator_subfornituraCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' All twenty parameters are Strings and are sent unconverted, so borndate and similar
        ''' values travel in whatever text format the caller gives. Because every argument has the
        ''' same type, swapping two of them still compiles but sends the values to the wrong
        ''' elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function insReconsCODI(ByVal token As String, ByVal nome As String, ByVal cognome As String, ByVal sesso As String, ByVal borndate As String, ByVal nation As String, ByVal prov As String, ByVal localita As String, ByVal codfis As String, ByVal mail As String, ByVal ragsoc As String, ByVal indirizzo As String, ByVal number As String, ByVal cap As String, ByVal provazi As String, ByVal locazi As String, ByVal idNation As String, ByVal piva As String, ByVal codfiscazi As String, ByVal mailazi As String) As <System.Xml.Serialization.XmlElementAttribute("insReconsCODIReturn")> fatelwV2Return
            ' The array has twenty entries, matching the twenty parameters one to one. Inserting a
            ' parameter means editing this array and the two asynchronous overloads at the same
            ' position.
            Dim results() As Object = Me.Invoke("insReconsCODI", New Object() {token, nome, cognome, sesso, borndate, nation, prov, localita, codfis, mail, ragsoc, indirizzo, number, cap, provazi, locazi, idNation, piva, codfiscazi, mailazi})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        Public Overloads Sub insReconsCODIAsync(ByVal token As String, ByVal nome As String, ByVal cognome As String, ByVal sesso As String, ByVal borndate As String, ByVal nation As String, ByVal prov As String, ByVal localita As String, ByVal codfis As String, ByVal mail As String, ByVal ragsoc As String, ByVal indirizzo As String, ByVal number As String, ByVal cap As String, ByVal provazi As String, ByVal locazi As String, ByVal idNation As String, ByVal piva As String, ByVal codfiscazi As String, ByVal mailazi As String)
            ' Passes the same twenty values through with Nothing appended as the user state.
            Me.insReconsCODIAsync(token, nome, cognome, sesso, borndate, nation, prov, localita, codfis, mail, ragsoc, indirizzo, number, cap, provazi, locazi, idNation, piva, codfiscazi, mailazi, Nothing)
        End Sub
        
        Public Overloads Sub insReconsCODIAsync(ByVal token As String, ByVal nome As String, ByVal cognome As String, ByVal sesso As String, ByVal borndate As String, ByVal nation As String, ByVal prov As String, ByVal localita As String, ByVal codfis As String, ByVal mail As String, ByVal ragsoc As String, ByVal indirizzo As String, ByVal number As String, ByVal cap As String, ByVal provazi As String, ByVal locazi As String, ByVal idNation As String, ByVal piva As String, ByVal codfiscazi As String, ByVal mailazi As String, ByVal userState As Object)
            If (Me.insReconsCODIOperationCompleted Is Nothing) Then
                Me.insReconsCODIOperationCompleted = AddressOf Me.OninsReconsCODIOperationCompleted
            End If
            ' The twenty-entry array must stay in the same order as in insReconsCODI.
            Me.InvokeAsync("insReconsCODI", New Object() {token, nome, cognome, sesso, borndate, nation, prov, localita, codfis, mail, ragsoc, indirizzo, number, cap, provazi, locazi, idNation, piva, codfiscazi, mailazi}, Me.insReconsCODIOperationCompleted, userState)
        End Sub
        
        Private Sub OninsReconsCODIOperationCompleted(ByVal arg As Object)
            ' insReconsCODICompleted carries the response. If nothing is subscribed, the outcome,
            ' including any Error, is silently dropped.
            If (Not (Me.insReconsCODICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent insReconsCODICompleted(Me, New insReconsCODICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Three-string query operation that sends token, idPaese and idCodice and returns the
        ''' usual fatelwV2Return.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getResponsabileConservazione(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String) As <System.Xml.Serialization.XmlElementAttribute("getResponsabileConservazioneReturn")> fatelwV2Return
            ' The operation name string matches this method, which lets Invoke resolve the
            ' SoapRpcMethod metadata above.
            Dim results() As Object = Me.Invoke("getResponsabileConservazione", New Object() {token, idPaese, idCodice})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        Public Overloads Sub getResponsabileConservazioneAsync(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String)
            Me.getResponsabileConservazioneAsync(token, idPaese, idCodice, Nothing)
        End Sub
        
        ''' <summary>
        ''' getResponsabileConservazioneOperationCompleted is created lazily, the same way as for
        ''' every other operation here.
        ''' </summary>
        Public Overloads Sub getResponsabileConservazioneAsync(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal userState As Object)
            If (Me.getResponsabileConservazioneOperationCompleted Is Nothing) Then
                Me.getResponsabileConservazioneOperationCompleted = AddressOf Me.OngetResponsabileConservazioneOperationCompleted
            End If
            Me.InvokeAsync("getResponsabileConservazione", New Object() {token, idPaese, idCodice}, Me.getResponsabileConservazioneOperationCompleted, userState)
        End Sub
        
        Private Sub OngetResponsabileConservazioneOperationCompleted(ByVal arg As Object)
            ' The result is delivered only through getResponsabileConservazioneCompleted, when it
            ' has handlers.
            If (Not (Me.getResponsabileConservazioneCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getResponsabileConservazioneCompleted(Me, New getResponsabileConservazioneCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' file and hashFile are sent as base64Binary, which turns every 3 bytes into 4 characters,
        ''' so a 3000-byte array becomes 4000 characters in the request. position is sent as an xsd
        ''' int and isLast as an xsd boolean, both passed through exactly as the caller gives them.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function sendIntegrazioneHubSM(ByVal token As String, ByVal fileId As String, ByVal position As Integer, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal file() As Byte, <System.Xml.Serialization.XmlElementAttribute(DataType:="base64Binary")> ByVal hashFile() As Byte, ByVal isLast As Boolean) As <System.Xml.Serialization.XmlElementAttribute("sendIntegrazioneHubSMReturn")> fatelwV2Return
            ' Both byte arrays, together with position and isLast, go out in one request, so each
            ' call sends the whole contents of the arrays it is given.
            Dim results() As Object = Me.Invoke("sendIntegrazioneHubSM", New Object() {token, fileId, position, file, hashFile, isLast})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        ''' <summary>
        ''' Starts sendIntegrazioneHubSM with no user state. Callers that keep several uploads in
        ''' flight need the overload that takes one to tell their completions apart.
        ''' </summary>
        Public Overloads Sub sendIntegrazioneHubSMAsync(ByVal token As String, ByVal fileId As String, ByVal position As Integer, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal isLast As Boolean)
            Me.sendIntegrazioneHubSMAsync(token, fileId, position, file, hashFile, isLast, Nothing)
        End Sub
        
        Public Overloads Sub sendIntegrazioneHubSMAsync(ByVal token As String, ByVal fileId As String, ByVal position As Integer, ByVal file() As Byte, ByVal hashFile() As Byte, ByVal isLast As Boolean, ByVal userState As Object)
            If (Me.sendIntegrazioneHubSMOperationCompleted Is Nothing) Then
                Me.sendIntegrazioneHubSMOperationCompleted = AddressOf Me.OnsendIntegrazioneHubSMOperationCompleted
            End If
            ' InvokeAsync carries the same six values, in the same order, as the synchronous call.
            Me.InvokeAsync("sendIntegrazioneHubSM", New Object() {token, fileId, position, file, hashFile, isLast}, Me.sendIntegrazioneHubSMOperationCompleted, userState)
        End Sub
        
        Private Sub OnsendIntegrazioneHubSMOperationCompleted(ByVal arg As Object)
            ' sendIntegrazioneHubSMCompleted is raised only when handlers exist, so without one
            ' the caller never learns whether a given send succeeded.
            If (Not (Me.sendIntegrazioneHubSMCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent sendIntegrazioneHubSMCompleted(Me, New sendIntegrazioneHubSMCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-argument operation that sends token and idCodice and returns fatelwV2Return, whose
        ''' contents are defined by the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function ssoAnticipay(ByVal token As String, ByVal idCodice As String) As <System.Xml.Serialization.XmlElementAttribute("ssoAnticipayReturn")> fatelwV2Return
            ' The argument array is built in signature order: token first, then idCodice.
            Dim results() As Object = Me.Invoke("ssoAnticipay", New Object() {token, idCodice})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        Public Overloads Sub ssoAnticipayAsync(ByVal token As String, ByVal idCodice As String)
            Me.ssoAnticipayAsync(token, idCodice, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate field for ssoAnticipay is assigned on the first asynchronous call only.
        ''' </summary>
        Public Overloads Sub ssoAnticipayAsync(ByVal token As String, ByVal idCodice As String, ByVal userState As Object)
            If (Me.ssoAnticipayOperationCompleted Is Nothing) Then
                Me.ssoAnticipayOperationCompleted = AddressOf Me.OnssoAnticipayOperationCompleted
            End If
            Me.InvokeAsync("ssoAnticipay", New Object() {token, idCodice}, Me.ssoAnticipayOperationCompleted, userState)
        End Sub
        
        Private Sub OnssoAnticipayOperationCompleted(ByVal arg As Object)
            ' The handler drops the result when ssoAnticipayCompleted has no subscriber.
            If (Not (Me.ssoAnticipayCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ssoAnticipayCompleted(Me, New ssoAnticipayCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends token, idCodice and codiceFiscale in that order as strings, with no local
        ''' validation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function ssoDigitalCFO(ByVal token As String, ByVal idCodice As String, ByVal codiceFiscale As String) As <System.Xml.Serialization.XmlElementAttribute("ssoDigitalCFOReturn")> fatelwV2Return
            ' Invoke resolves the operation by the string ssoDigitalCFO, so renaming the method
            ' also requires updating this string.
            Dim results() As Object = Me.Invoke("ssoDigitalCFO", New Object() {token, idCodice, codiceFiscale})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        Public Overloads Sub ssoDigitalCFOAsync(ByVal token As String, ByVal idCodice As String, ByVal codiceFiscale As String)
            Me.ssoDigitalCFOAsync(token, idCodice, codiceFiscale, Nothing)
        End Sub
        
        ''' <summary>
        ''' Main asynchronous overload for ssoDigitalCFO. Its completion is routed through
        ''' OnssoDigitalCFOOperationCompleted.
        ''' </summary>
        Public Overloads Sub ssoDigitalCFOAsync(ByVal token As String, ByVal idCodice As String, ByVal codiceFiscale As String, ByVal userState As Object)
            If (Me.ssoDigitalCFOOperationCompleted Is Nothing) Then
                Me.ssoDigitalCFOOperationCompleted = AddressOf Me.OnssoDigitalCFOOperationCompleted
            End If
            Me.InvokeAsync("ssoDigitalCFO", New Object() {token, idCodice, codiceFiscale}, Me.ssoDigitalCFOOperationCompleted, userState)
        End Sub
        
        Private Sub OnssoDigitalCFOOperationCompleted(ByVal arg As Object)
            ' Nothing is raised unless a handler is attached to ssoDigitalCFOCompleted.
            If (Not (Me.ssoDigitalCFOCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ssoDigitalCFOCompleted(Me, New ssoDigitalCFOCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Retrieves by a single string id. This operation and its sibling getDocumentFiles
        ''' variants share the same token-plus-id request shape and differ only in operation name,
        ''' except where extra parameters are declared.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getDocumentFiles(ByVal token As String, ByVal id As String) As <System.Xml.Serialization.XmlElementAttribute("getDocumentFilesReturn")> fatelwV2Return
            ' Two-element argument array: token, then id.
            Dim results() As Object = Me.Invoke("getDocumentFiles", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        Public Overloads Sub getDocumentFilesAsync(ByVal token As String, ByVal id As String)
            Me.getDocumentFilesAsync(token, id, Nothing)
        End Sub
        
        ''' <summary>
        ''' As with the other operations, the completion delegate is created lazily and reused for
        ''' later calls.
        ''' </summary>
        Public Overloads Sub getDocumentFilesAsync(ByVal token As String, ByVal id As String, ByVal userState As Object)
            If (Me.getDocumentFilesOperationCompleted Is Nothing) Then
                Me.getDocumentFilesOperationCompleted = AddressOf Me.OngetDocumentFilesOperationCompleted
            End If
            Me.InvokeAsync("getDocumentFiles", New Object() {token, id}, Me.getDocumentFilesOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentFilesOperationCompleted(ByVal arg As Object)
            ' The result is delivered through getDocumentFilesCompleted only when that event has
            ' handlers.
            If (Not (Me.getDocumentFilesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentFilesCompleted(Me, New getDocumentFilesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request shape as getDocumentFiles, but sent under the operation name
        ''' getDocumentFilesAttach.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getDocumentFilesAttach(ByVal token As String, ByVal id As String) As <System.Xml.Serialization.XmlElementAttribute("getDocumentFilesAttachReturn")> fatelwV2Return
            ' The name string here must match getDocumentFilesAttach, not getDocumentFiles, or
            ' Invoke would pick up the wrong metadata.
            Dim results() As Object = Me.Invoke("getDocumentFilesAttach", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        Public Overloads Sub getDocumentFilesAttachAsync(ByVal token As String, ByVal id As String)
            Me.getDocumentFilesAttachAsync(token, id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of getDocumentFilesAttach. Its result arrives via
        ''' getDocumentFilesAttachCompleted.
        ''' </summary>
        Public Overloads Sub getDocumentFilesAttachAsync(ByVal token As String, ByVal id As String, ByVal userState As Object)
            If (Me.getDocumentFilesAttachOperationCompleted Is Nothing) Then
                Me.getDocumentFilesAttachOperationCompleted = AddressOf Me.OngetDocumentFilesAttachOperationCompleted
            End If
            Me.InvokeAsync("getDocumentFilesAttach", New Object() {token, id}, Me.getDocumentFilesAttachOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentFilesAttachOperationCompleted(ByVal arg As Object)
            ' Builds no event args when getDocumentFilesAttachCompleted is unsubscribed.
            If (Not (Me.getDocumentFilesAttachCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentFilesAttachCompleted(Me, New getDocumentFilesAttachCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds idUserExt and the Boolean unsignP7M to the token-plus-id shape. The Boolean is
        ''' serialized as an xsd boolean, true or false.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getDocumentFilesFP(ByVal token As String, ByVal id As String, ByVal idUserExt As String, ByVal unsignP7M As Boolean) As <System.Xml.Serialization.XmlElementAttribute("getDocumentFilesFPReturn")> fatelwV2Return
            ' Four arguments are sent in order, with unsignP7M last. Passing the flag positionally
            ' means its position in the array must not drift from the signature.
            Dim results() As Object = Me.Invoke("getDocumentFilesFP", New Object() {token, id, idUserExt, unsignP7M})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        Public Overloads Sub getDocumentFilesFPAsync(ByVal token As String, ByVal id As String, ByVal idUserExt As String, ByVal unsignP7M As Boolean)
            Me.getDocumentFilesFPAsync(token, id, idUserExt, unsignP7M, Nothing)
        End Sub
        
        ''' <summary>
        ''' The asynchronous path passes the same four values and unsignP7M flag as the blocking
        ''' call.
        ''' </summary>
        Public Overloads Sub getDocumentFilesFPAsync(ByVal token As String, ByVal id As String, ByVal idUserExt As String, ByVal unsignP7M As Boolean, ByVal userState As Object)
            If (Me.getDocumentFilesFPOperationCompleted Is Nothing) Then
                Me.getDocumentFilesFPOperationCompleted = AddressOf Me.OngetDocumentFilesFPOperationCompleted
            End If
            Me.InvokeAsync("getDocumentFilesFP", New Object() {token, id, idUserExt, unsignP7M}, Me.getDocumentFilesFPOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentFilesFPOperationCompleted(ByVal arg As Object)
            ' getDocumentFilesFPCompleted is raised only if handlers are present.
            If (Not (Me.getDocumentFilesFPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentFilesFPCompleted(Me, New getDocumentFilesFPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameters as getDocumentFilesFP, sent under the operation name
        ''' getDocumentFilesAttachFP.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getDocumentFilesAttachFP(ByVal token As String, ByVal id As String, ByVal idUserExt As String, ByVal unsignP7M As Boolean) As <System.Xml.Serialization.XmlElementAttribute("getDocumentFilesAttachFPReturn")> fatelwV2Return
            ' The order token, id, idUserExt, unsignP7M matches both getDocumentFilesFP and this
            ' method's own signature.
            Dim results() As Object = Me.Invoke("getDocumentFilesAttachFP", New Object() {token, id, idUserExt, unsignP7M})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        Public Overloads Sub getDocumentFilesAttachFPAsync(ByVal token As String, ByVal id As String, ByVal idUserExt As String, ByVal unsignP7M As Boolean)
            Me.getDocumentFilesAttachFPAsync(token, id, idUserExt, unsignP7M, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate for getDocumentFilesAttachFP is created on its first asynchronous call.
        ''' </summary>
        Public Overloads Sub getDocumentFilesAttachFPAsync(ByVal token As String, ByVal id As String, ByVal idUserExt As String, ByVal unsignP7M As Boolean, ByVal userState As Object)
            If (Me.getDocumentFilesAttachFPOperationCompleted Is Nothing) Then
                Me.getDocumentFilesAttachFPOperationCompleted = AddressOf Me.OngetDocumentFilesAttachFPOperationCompleted
            End If
            Me.InvokeAsync("getDocumentFilesAttachFP", New Object() {token, id, idUserExt, unsignP7M}, Me.getDocumentFilesAttachFPOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentFilesAttachFPOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the outcome of getDocumentFilesAttachFP is discarded.
            If (Not (Me.getDocumentFilesAttachFPCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentFilesAttachFPCompleted(Me, New getDocumentFilesAttachFPCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getDocumentFilesDF variant of the two-argument token-plus-id retrieval.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getDocumentFilesDF(ByVal token As String, ByVal id As String) As <System.Xml.Serialization.XmlElementAttribute("getDocumentFilesDFReturn")> fatelwV2Return
            ' Sends token and id under the operation name getDocumentFilesDF.
            Dim results() As Object = Me.Invoke("getDocumentFilesDF", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        Public Overloads Sub getDocumentFilesDFAsync(ByVal token As String, ByVal id As String)
            Me.getDocumentFilesDFAsync(token, id, Nothing)
        End Sub
        
        ''' <summary>
        ''' The asynchronous getDocumentFilesDF result is reported through
        ''' getDocumentFilesDFCompleted.
        ''' </summary>
        Public Overloads Sub getDocumentFilesDFAsync(ByVal token As String, ByVal id As String, ByVal userState As Object)
            If (Me.getDocumentFilesDFOperationCompleted Is Nothing) Then
                Me.getDocumentFilesDFOperationCompleted = AddressOf Me.OngetDocumentFilesDFOperationCompleted
            End If
            Me.InvokeAsync("getDocumentFilesDF", New Object() {token, id}, Me.getDocumentFilesDFOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentFilesDFOperationCompleted(ByVal arg As Object)
            ' Returns without raising anything when getDocumentFilesDFCompleted has no handlers.
            If (Not (Me.getDocumentFilesDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentFilesDFCompleted(Me, New getDocumentFilesDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getDocumentFilesLI variant, with the same token-plus-id request shape.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getDocumentFilesLI(ByVal token As String, ByVal id As String) As <System.Xml.Serialization.XmlElementAttribute("getDocumentFilesLIReturn")> fatelwV2Return
            ' The name string getDocumentFilesLI is what selects this method's SOAP metadata
            ' inside Invoke.
            Dim results() As Object = Me.Invoke("getDocumentFilesLI", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        Public Overloads Sub getDocumentFilesLIAsync(ByVal token As String, ByVal id As String)
            Me.getDocumentFilesLIAsync(token, id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates OngetDocumentFilesLIOperationCompleted's delegate once, then issues the call
        ''' through InvokeAsync.
        ''' </summary>
        Public Overloads Sub getDocumentFilesLIAsync(ByVal token As String, ByVal id As String, ByVal userState As Object)
            If (Me.getDocumentFilesLIOperationCompleted Is Nothing) Then
                Me.getDocumentFilesLIOperationCompleted = AddressOf Me.OngetDocumentFilesLIOperationCompleted
            End If
            Me.InvokeAsync("getDocumentFilesLI", New Object() {token, id}, Me.getDocumentFilesLIOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentFilesLIOperationCompleted(ByVal arg As Object)
            ' getDocumentFilesLICompleted fires only when subscribed.
            If (Not (Me.getDocumentFilesLICompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentFilesLICompleted(Me, New getDocumentFilesLICompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getDocumentFilesOPC variant, again taking only token and id.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getDocumentFilesOPC(ByVal token As String, ByVal id As String) As <System.Xml.Serialization.XmlElementAttribute("getDocumentFilesOPCReturn")> fatelwV2Return
            ' The two-element array follows the signature order used by every token-plus-id
            ' operation in this class.
            Dim results() As Object = Me.Invoke("getDocumentFilesOPC", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        Public Overloads Sub getDocumentFilesOPCAsync(ByVal token As String, ByVal id As String)
            Me.getDocumentFilesOPCAsync(token, id, Nothing)
        End Sub
        
        ''' <summary>
        ''' The getDocumentFilesOPC result is delivered via getDocumentFilesOPCCompleted on the
        ''' captured synchronization context.
        ''' </summary>
        Public Overloads Sub getDocumentFilesOPCAsync(ByVal token As String, ByVal id As String, ByVal userState As Object)
            If (Me.getDocumentFilesOPCOperationCompleted Is Nothing) Then
                Me.getDocumentFilesOPCOperationCompleted = AddressOf Me.OngetDocumentFilesOPCOperationCompleted
            End If
            Me.InvokeAsync("getDocumentFilesOPC", New Object() {token, id}, Me.getDocumentFilesOPCOperationCompleted, userState)
        End Sub
        
        Private Sub OngetDocumentFilesOPCOperationCompleted(ByVal arg As Object)
            ' Without a handler on getDocumentFilesOPCCompleted, the response is not surfaced.
            If (Not (Me.getDocumentFilesOPCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent getDocumentFilesOPCCompleted(Me, New getDocumentFilesOPCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' getDocumentFilesAttachOPC variant, taking token and id like the other two-argument
        ''' retrievals.
        ''' </summary>
        <System.Web.Services.Protocols.SoapRpcMethodAttribute("", RequestNamespace:="urn:ws.fatelw.valnotia.it", ResponseNamespace:="urn:ws.fatelw.valnotia.it", Use:=System.Web.Services.Description.SoapBindingUse.Literal)>  _
        Public Function getDocumentFilesAttachOPC(ByVal token As String, ByVal id As String) As <System.Xml.Serialization.XmlElementAttribute("getDocumentFilesAttachOPCReturn")> fatelwV2Return
            ' The operation name string must match getDocumentFilesAttachOPC so that Invoke
            ' resolves this method's attributes.
            Dim results() As Object = Me.Invoke("getDocumentFilesAttachOPC", New Object() {token, id})
            Return CType(results(0),fatelwV2Return)
        End Function
        
        ''' <summary>
        ''' Starts getDocumentFilesAttachOPC with a Nothing user state by forwarding to the overload
        ''' that takes one, so the call cannot be targeted by CancelAsync.
        ''' </summary>
        Public Overloads Sub getDocumentFilesAttachOPCAsync(ByVal token As String, ByVal id As String)
            Me.getDocumentFilesAttachOPCAsync(token, id, Nothing)
        End Sub
        
    End Class
    
End Namespace
