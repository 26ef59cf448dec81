Option Strict Off
Option Explicit On

Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSValnotia1
    
    Partial Public Class fatelwV2Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event updSubfornituraCompleted As updSubfornituraCompletedEventHandler
        
        '''<remarks/>
        Public Event billing_pwdchangeCompleted As billing_pwdchangeCompletedEventHandler
        
        '''<remarks/>
        Public Event billing_pwdchange_partnerCompleted As billing_pwdchange_partnerCompletedEventHandler
        
        '''<remarks/>
        Public Event billing_flactivechange_masterCompleted As billing_flactivechange_masterCompletedEventHandler
        
        '''<remarks/>
        Public Event billing_getfilesCompleted As billing_getfilesCompletedEventHandler
        
        '''<remarks/>
        Public Event coordinator_subfornituraCompleted As coordinator_subfornituraCompletedEventHandler
        
        '''<remarks/>
        Public Event insReconsCODICompleted As insReconsCODICompletedEventHandler
        
        '''<remarks/>
        Public Event getResponsabileConservazioneCompleted As getResponsabileConservazioneCompletedEventHandler
        
        '''<remarks/>
        Public Event sendIntegrazioneHubSMCompleted As sendIntegrazioneHubSMCompletedEventHandler
        
        '''<remarks/>
        Public Event ssoAnticipayCompleted As ssoAnticipayCompletedEventHandler
        
        '''<remarks/>
        Public Event ssoDigitalCFOCompleted As ssoDigitalCFOCompletedEventHandler
        
        '''<remarks/>
        Public Event getDocumentFilesCompleted As getDocumentFilesCompletedEventHandler
        
        '''<remarks/>
        Public Event getDocumentFilesAttachCompleted As getDocumentFilesAttachCompletedEventHandler
        
        '''<remarks/>
        Public Event getDocumentFilesFPCompleted As getDocumentFilesFPCompletedEventHandler
        
        '''<remarks/>
        Public Event getDocumentFilesAttachFPCompleted As getDocumentFilesAttachFPCompletedEventHandler
        
        '''<remarks/>
        Public Event getDocumentFilesDFCompleted As getDocumentFilesDFCompletedEventHandler
        
        '''<remarks/>
        Public Event getDocumentFilesLICompleted As getDocumentFilesLICompletedEventHandler
        
        '''<remarks/>
        Public Event getDocumentFilesOPCCompleted As getDocumentFilesOPCCompletedEventHandler
        
        '''<remarks/>
        Public Event getDocumentFilesAttachOPCCompleted As getDocumentFilesAttachOPCCompletedEventHandler
        
        '''<remarks/>
        Public Event getFatturaFileCompleted As getFatturaFileCompletedEventHandler
        
        '''<remarks/>
        Public Event valDocumentCompleted As valDocumentCompletedEventHandler
        
        '''<remarks/>
        Public Event valDocumentDFCompleted As valDocumentDFCompletedEventHandler
    End Class
    
End Namespace
