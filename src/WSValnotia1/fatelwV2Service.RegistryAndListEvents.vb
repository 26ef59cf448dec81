' Declares the public events that callers of a SOAP-over-HTTP client class can subscribe to, one
' per remote operation, each typed by its own handler delegate. The class is partial and derives
' from SoapHttpClientProtocol, so these declarations combine with the class's other parts at
' compile time. Option Strict Off allows late binding and implicit narrowing conversions
' throughout the file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSValnotia1
    
    Partial Public Class fatelwV2Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' For each event, Visual Basic creates a hidden backing field (here
        ''' sendDocumentsDFCompletedEvent) that holds the combined list of handlers, so renaming an
        ''' event also renames that field.
        ''' </summary>
        Public Event sendDocumentsDFCompleted As sendDocumentsDFCompletedEventHandler
        
        Public Event sendDocumentsLICompleted As sendDocumentsLICompletedEventHandler
        
        Public Event sendDocumentsFPCompleted As sendDocumentsFPCompletedEventHandler
        
        Public Event setCompletedCompleted As setCompletedCompletedEventHandler
        
        Public Event getCedenteCompleted As getCedenteCompletedEventHandler
        
        Public Event insCedenteCompleted As insCedenteCompletedEventHandler
        
        Public Event updCedenteCompleted As updCedenteCompletedEventHandler
        
        ''' <summary>
        ''' Handlers attach through AddHandler or a WithEvents variable, and RaiseEvent does nothing
        ''' when no handler is attached.
        ''' </summary>
        Public Event updCedenteProgInvioCompleted As updCedenteProgInvioCompletedEventHandler
        
        Public Event insConsumiCompleted As insConsumiCompletedEventHandler
        
        Public Event getAziMasterCompleted As getAziMasterCompletedEventHandler
        
        Public Event getUtenteCompleted As getUtenteCompletedEventHandler
        
        Public Event getHubCompleted As getHubCompletedEventHandler
        
        Public Event getDocumentsListFPCompleted As getDocumentsListFPCompletedEventHandler
        
        Public Event getDocumentsListFPCDCompleted As getDocumentsListFPCDCompletedEventHandler
        
        Public Event getDocumentsListFPHMSCompleted As getDocumentsListFPHMSCompletedEventHandler
        
        ''' <summary>
        ''' The handler's parameters come from getDocumentsListCompletedEventHandler, so changing
        ''' that delegate changes what every subscriber must accept.
        ''' </summary>
        Public Event getDocumentsListCompleted As getDocumentsListCompletedEventHandler
        
        Public Event getDocumentsListNSOCompleted As getDocumentsListNSOCompletedEventHandler
        
        Public Event getDocumentsListPRECCompleted As getDocumentsListPRECCompletedEventHandler
        
        Public Event genNotifyFPCompleted As genNotifyFPCompletedEventHandler
        
        Public Event getEsitoImportCompleted As getEsitoImportCompletedEventHandler
        
        Public Event getConsumiCompleted As getConsumiCompletedEventHandler
        
        Public Event getConsumiByMonthCompleted As getConsumiByMonthCompletedEventHandler
        
        Public Event insFattureCompleted As insFattureCompletedEventHandler
        
        ''' <summary>
        ''' The events are independent, so adding or removing one leaves the others unaffected.
        ''' </summary>
        Public Event insSubfornituraCompleted As insSubfornituraCompletedEventHandler
        
    End Class
    
End Namespace
