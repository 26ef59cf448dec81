' Declares one public completion event per remote document operation on a partial SOAP HTTP client
' class, so callers can subscribe to an operation's completion instead of blocking on it. Each
' event's arguments are fixed by its named handler delegate type, and a handler should be attached
' before the call it listens for starts. Option Strict Off permits late binding and implicit
' narrowing conversions throughout the file.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSValnotia1
    
    Partial Public Class fatelwV1Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' A Visual Basic RaiseEvent on an event with no subscribers does nothing, so an unhandled
        ''' completion is silently dropped.
        ''' </summary>
        Public Event getDocumentsListCompleted As getDocumentsListCompletedEventHandler
        
        Public Event valDocumentCompleted As valDocumentCompletedEventHandler
        
        Public Event signDocumentCompleted As signDocumentCompletedEventHandler
        
        Public Event signDocumentServiceCompleted As signDocumentServiceCompletedEventHandler
        
        Public Event signAndConfirmDocumentCompleted As signAndConfirmDocumentCompletedEventHandler
        
        Public Event signAndConfirmDocumentServiceCompleted As signAndConfirmDocumentServiceCompletedEventHandler
        
        Public Event confDocumentCompleted As confDocumentCompletedEventHandler
        
        ''' <summary>
        ''' The name is the operation setCompleted followed by the usual Completed suffix, not a
        ''' repeated word.
        ''' </summary>
        Public Event setCompletedCompleted As setCompletedCompletedEventHandler
        
        Public Event sendDocumentCompleted As sendDocumentCompletedEventHandler
        
        ''' <summary>
        ''' Here Async is part of the operation's own name, so this event is separate from
        ''' sendDocumentsCompleted and has its own delegate type.
        ''' </summary>
        Public Event sendDocumentsAsyncCompleted As sendDocumentsAsyncCompletedEventHandler
        
        Public Event sendDocumentsCompleted As sendDocumentsCompletedEventHandler
        
        Public Event getEsitoImportCompleted As getEsitoImportCompletedEventHandler
        
        Public Event exportZipFACompleted As exportZipFACompletedEventHandler
        
        Public Event getCodiStateCompleted As getCodiStateCompletedEventHandler
        
        Public Event getStateFPCompleted As getStateFPCompletedEventHandler
        
        Public Event getDocumentsFPCompleted As getDocumentsFPCompletedEventHandler
        
        Public Event getDocumentFileFPCompleted As getDocumentFileFPCompletedEventHandler
        
        Public Event getDocumentFilesFPCompleted As getDocumentFilesFPCompletedEventHandler
        
        Public Event getDocumentFilesAttachFPCompleted As getDocumentFilesAttachFPCompletedEventHandler
        
        Public Event getDocumentsListFPCompleted As getDocumentsListFPCompletedEventHandler
        
        Public Event getDocumentsListFPCDCompleted As getDocumentsListFPCDCompletedEventHandler
        
        Public Event getDocumentsListFPHMSCompleted As getDocumentsListFPHMSCompletedEventHandler
        
        Public Event getNotificationFileFPCompleted As getNotificationFileFPCompletedEventHandler
        
    End Class
    
End Namespace
