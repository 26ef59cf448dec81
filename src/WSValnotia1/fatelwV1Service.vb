' Declares, for a SOAP-over-HTTP client proxy built on SoapHttpClientProtocol, one Public event
' per remote operation, each signalling that the operation has completed. Callers attach handlers
' to these events. Because RaiseEvent only notifies handlers attached at that moment, handlers
' should be in place before the matching operation starts. Option Strict Off lets this class use
' late binding and implicit narrowing conversions.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSValnotia1
    
    Partial Public Class fatelwV1Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each event is typed by its own delegate, named after the operation with a
        ''' CompletedEventHandler suffix, so a handler must match that delegate's signature.
        ''' </summary>
        Public Event getAziMasterCompleted As getAziMasterCompletedEventHandler
        
        Public Event getConsumiCompleted As getConsumiCompletedEventHandler
        
        Public Event getConsumiByMonthCompleted As getConsumiByMonthCompletedEventHandler
        
        Public Event insFattureCompleted As insFattureCompletedEventHandler
        
        Public Event insSubfornituraCompleted As insSubfornituraCompletedEventHandler
        
        Public Event updSubfornituraCompleted As updSubfornituraCompletedEventHandler
        
        Public Event getEsitoExportCompleted As getEsitoExportCompletedEventHandler
        
        Public Event insReconsCODICompleted As insReconsCODICompletedEventHandler
        
        Public Event getResponsabileConservazioneCompleted As getResponsabileConservazioneCompletedEventHandler
        
        ''' <summary>
        ''' Names with underscores, such as billing_flactivechange_master, are kept verbatim.
        ''' Handlers are attached with AddHandler, or with a WithEvents field and a Handles clause.
        ''' </summary>
        Public Event billing_flactivechange_masterCompleted As billing_flactivechange_masterCompletedEventHandler
        
        Public Event billing_pwdchangeCompleted As billing_pwdchangeCompletedEventHandler
        
        Public Event billing_pwdchange_partnerCompleted As billing_pwdchange_partnerCompletedEventHandler
        
        Public Event coordinator_subfornituraCompleted As coordinator_subfornituraCompletedEventHandler
        
        Public Event getUtenteCompleted As getUtenteCompletedEventHandler
        
        Public Event getHubCompleted As getHubCompletedEventHandler
        
        Public Event getStateCompleted As getStateCompletedEventHandler
        
        Public Event delDocumentCompleted As delDocumentCompletedEventHandler
        
        Public Event getDocumentsCompleted As getDocumentsCompletedEventHandler
        
        Public Event getDocumentFileCompleted As getDocumentFileCompletedEventHandler
        
        Public Event getNotificationFileCompleted As getNotificationFileCompletedEventHandler
        
        Public Event getDocumentFilesCompleted As getDocumentFilesCompletedEventHandler
        
        Public Event getDocumentFilesAttachCompleted As getDocumentFilesAttachCompletedEventHandler
        
        ''' <summary>
        ''' getDocumentsFiles, getDocumentFiles and getDocumentFilesAttach differ only slightly in
        ''' name, so check the event name when wiring a handler to avoid catching the wrong
        ''' completion.
        ''' </summary>
        Public Event getDocumentsFilesCompleted As getDocumentsFilesCompletedEventHandler
        
        Public Event getDocumentsFilesFPCompleted As getDocumentsFilesFPCompletedEventHandler
        
    End Class
    
End Namespace
