' Declares public completion events, one per remote operation, on a partial SOAP client class that
' derives from SoapHttpClientProtocol. Each event has its own delegate type, so that delegate
' fixes the handler signature. The events hold no shared state and need no call order; handlers
' attach through AddHandler or WithEvents.
Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSValnotia1
    
    Partial Public Class fatelwV2Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The getDocuments family has no plain event, only suffixed ones, and each suffix keeps
        ''' its own handler list.
        ''' </summary>
        Public Event getDocumentsFPCompleted As getDocumentsFPCompletedEventHandler
        
        Public Event getDocumentsDFCompleted As getDocumentsDFCompletedEventHandler
        
        Public Event getDocumentsLICompleted As getDocumentsLICompletedEventHandler
        
        Public Event getDocumentsOPCCompleted As getDocumentsOPCCompletedEventHandler
        
        Public Event getDocumentsPSNDCompleted As getDocumentsPSNDCompletedEventHandler
        
        Public Event exportZipFACompleted As exportZipFACompletedEventHandler
        
        Public Event exportZipFPCompleted As exportZipFPCompletedEventHandler
        
        ''' <summary>
        ''' getEsitoExportCompleted is the only event here with no suffixed counterpart.
        ''' </summary>
        Public Event getEsitoExportCompleted As getEsitoExportCompletedEventHandler
        
        ''' <summary>
        ''' The plain getDocumentFile event is separate from its FP, DF, LI, NSO and OPC variants,
        ''' so a handler must attach to the exact one it needs.
        ''' </summary>
        Public Event getDocumentFileCompleted As getDocumentFileCompletedEventHandler
        
        Public Event getDocumentFileFPCompleted As getDocumentFileFPCompletedEventHandler
        
        Public Event getDocumentFileDFCompleted As getDocumentFileDFCompletedEventHandler
        
        Public Event getDocumentFileLICompleted As getDocumentFileLICompletedEventHandler
        
        Public Event getDocumentFileNSOCompleted As getDocumentFileNSOCompletedEventHandler
        
        Public Event getDocumentFileOPCCompleted As getDocumentFileOPCCompletedEventHandler
        
        ''' <summary>
        ''' The plural getDocumentsFiles events are distinct from the singular getDocumentFile
        ''' events above.
        ''' </summary>
        Public Event getDocumentsFilesCompleted As getDocumentsFilesCompletedEventHandler
        
        Public Event getDocumentsFilesFPCompleted As getDocumentsFilesFPCompletedEventHandler
        
        Public Event getDocumentsFilesNSOCompleted As getDocumentsFilesNSOCompletedEventHandler
        
        Public Event getDocumentsFilesOPCCompleted As getDocumentsFilesOPCCompletedEventHandler
        
        Public Event getDocumentsFilesPSNDCompleted As getDocumentsFilesPSNDCompletedEventHandler
        
        Public Event getDocumentsFilesPRECCompleted As getDocumentsFilesPRECCompletedEventHandler
        
        ''' <summary>
        ''' getNotificationFile has only FP and DF variants besides its plain event.
        ''' </summary>
        Public Event getNotificationFileCompleted As getNotificationFileCompletedEventHandler
        
        Public Event getNotificationFileFPCompleted As getNotificationFileFPCompletedEventHandler
        
        Public Event getNotificationFileDFCompleted As getNotificationFileDFCompletedEventHandler
        
    End Class
    
End Namespace
