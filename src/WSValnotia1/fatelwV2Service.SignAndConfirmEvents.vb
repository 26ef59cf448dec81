Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSValnotia1
    
    Partial Public Class fatelwV2Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Event valDocumentLICompleted As valDocumentLICompletedEventHandler
        
        '''<remarks/>
        Public Event valDocumentPSNDCompleted As valDocumentPSNDCompletedEventHandler
        
        '''<remarks/>
        Public Event chkDocumentLICompleted As chkDocumentLICompletedEventHandler
        
        '''<remarks/>
        Public Event chkDocumentDFCompleted As chkDocumentDFCompletedEventHandler
        
        '''<remarks/>
        Public Event signDocumentCompleted As signDocumentCompletedEventHandler
        
        '''<remarks/>
        Public Event signDocumentServiceCompleted As signDocumentServiceCompletedEventHandler
        
        '''<remarks/>
        Public Event signDocumentDFCompleted As signDocumentDFCompletedEventHandler
        
        '''<remarks/>
        Public Event signDocumentLICompleted As signDocumentLICompletedEventHandler
        
        '''<remarks/>
        Public Event signAndConfirmDocumentCompleted As signAndConfirmDocumentCompletedEventHandler
        
        '''<remarks/>
        Public Event signAndConfirmDocumentServiceCompleted As signAndConfirmDocumentServiceCompletedEventHandler
        
        '''<remarks/>
        Public Event signAndConfirmDocumentDFCompleted As signAndConfirmDocumentDFCompletedEventHandler
        
        '''<remarks/>
        Public Event signAndConfirmDocumentLICompleted As signAndConfirmDocumentLICompletedEventHandler
        
        '''<remarks/>
        Public Event confDocumentCompleted As confDocumentCompletedEventHandler
        
        '''<remarks/>
        Public Event confDocumentDFCompleted As confDocumentDFCompletedEventHandler
        
        '''<remarks/>
        Public Event confDocumentLICompleted As confDocumentLICompletedEventHandler
        
        '''<remarks/>
        Public Event confDocumentPSNDCompleted As confDocumentPSNDCompletedEventHandler
        
        '''<remarks/>
        Public Event confDocumentOPCCompleted As confDocumentOPCCompletedEventHandler
        
        '''<remarks/>
        Public Event sendCorrispettiviCompleted As sendCorrispettiviCompletedEventHandler
        
        '''<remarks/>
        Public Event sendCorrispettivoCompleted As sendCorrispettivoCompletedEventHandler
        
        '''<remarks/>
        Public Event getCorrispettivoFileCompleted As getCorrispettivoFileCompletedEventHandler
        
        '''<remarks/>
        Public Event getCorrispettiviFilesCompleted As getCorrispettiviFilesCompletedEventHandler
        
        '''<remarks/>
        Public Event getCorrispettiviListCompleted As getCorrispettiviListCompletedEventHandler
        
        '''<remarks/>
        Public Event sendDocumentOPCCompleted As sendDocumentOPCCompletedEventHandler
        
    End Class
    
End Namespace
