' Declares the completion events of a partial SOAP client class built on SoapHttpClientProtocol,
' one per remote operation, grouped by the FP, NSO and DF suffixes. Each event has its own handler
' delegate type, so a subscriber attaches to exactly the operation it cares about.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSValnotia1
    
    Partial Public Class fatelwV1Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Subscribers attach with AddHandler or a WithEvents field; in Visual Basic, raising an
        ''' event with no handler attached does nothing.
        ''' </summary>
        Public Event genNotifyFPCompleted As genNotifyFPCompletedEventHandler
        
        Public Event getFatturaFileCompleted As getFatturaFileCompletedEventHandler
        
        Public Event sendDocumentFPCompleted As sendDocumentFPCompletedEventHandler
        
        ''' <summary>
        ''' The plural send operation has its own event, separate from the singular one above, so a
        ''' handler on one is not called for the other.
        ''' </summary>
        Public Event sendDocumentsFPCompleted As sendDocumentsFPCompletedEventHandler
        
        Public Event exportZipFPCompleted As exportZipFPCompletedEventHandler
        
        Public Event getCodiStateFPCompleted As getCodiStateFPCompletedEventHandler
        
        ''' <summary>
        ''' The NSO operations start here, each with a separate event.
        ''' </summary>
        Public Event getDocumentFileNSOCompleted As getDocumentFileNSOCompletedEventHandler
        
        Public Event getDocumentsFilesNSOCompleted As getDocumentsFilesNSOCompletedEventHandler
        
        Public Event getDocumentsListNSOCompleted As getDocumentsListNSOCompletedEventHandler
        
        Public Event getNotificationFileNSOCompleted As getNotificationFileNSOCompletedEventHandler
        
        ''' <summary>
        ''' The DF operations start here and run to the end of the class.
        ''' </summary>
        Public Event getStateDFCompleted As getStateDFCompletedEventHandler
        
        Public Event delDocumentDFCompleted As delDocumentDFCompletedEventHandler
        
        Public Event getDocumentsDFCompleted As getDocumentsDFCompletedEventHandler
        
        Public Event getDocumentFileDFCompleted As getDocumentFileDFCompletedEventHandler
        
        Public Event getNotificationFileDFCompleted As getNotificationFileDFCompletedEventHandler
        
        Public Event getDocumentFilesDFCompleted As getDocumentFilesDFCompletedEventHandler
        
        Public Event valDocumentDFCompleted As valDocumentDFCompletedEventHandler
        
        Public Event chkDocumentDFCompleted As chkDocumentDFCompletedEventHandler
        
        Public Event signDocumentDFCompleted As signDocumentDFCompletedEventHandler
        
        ''' <summary>
        ''' The combined sign-and-confirm operation has its own event, distinct from the sign and
        ''' confirm events around it.
        ''' </summary>
        Public Event signAndConfirmDocumentDFCompleted As signAndConfirmDocumentDFCompletedEventHandler
        
        Public Event confDocumentDFCompleted As confDocumentDFCompletedEventHandler
        
        Public Event sendDocumentDFCompleted As sendDocumentDFCompletedEventHandler
        
        Public Event sendDocumentsDFCompleted As sendDocumentsDFCompletedEventHandler
        
    End Class
    
End Namespace
