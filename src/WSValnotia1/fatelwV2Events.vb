Namespace WSValnotia1

    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub billing_flactivechange_masterCompletedEventHandler(ByVal sender As Object, ByVal e As billing_flactivechange_masterCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub billing_getfilesCompletedEventHandler(ByVal sender As Object, ByVal e As billing_getfilesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub billing_pwdchangeCompletedEventHandler(ByVal sender As Object, ByVal e As billing_pwdchangeCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub billing_pwdchange_partnerCompletedEventHandler(ByVal sender As Object, ByVal e As billing_pwdchange_partnerCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub chkDocumentDFCompletedEventHandler(ByVal sender As Object, ByVal e As chkDocumentDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub chkDocumentLICompletedEventHandler(ByVal sender As Object, ByVal e As chkDocumentLICompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub confDocumentCompletedEventHandler(ByVal sender As Object, ByVal e As confDocumentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub confDocumentDFCompletedEventHandler(ByVal sender As Object, ByVal e As confDocumentDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub confDocumentLICompletedEventHandler(ByVal sender As Object, ByVal e As confDocumentLICompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub confDocumentOPCCompletedEventHandler(ByVal sender As Object, ByVal e As confDocumentOPCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub confDocumentPSNDCompletedEventHandler(ByVal sender As Object, ByVal e As confDocumentPSNDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub connectCompletedEventHandler(ByVal sender As Object, ByVal e As connectCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub coordinator_subfornituraCompletedEventHandler(ByVal sender As Object, ByVal e As coordinator_subfornituraCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub delDocumentCompletedEventHandler(ByVal sender As Object, ByVal e As delDocumentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub delDocumentDFCompletedEventHandler(ByVal sender As Object, ByVal e As delDocumentDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub delDocumentLICompletedEventHandler(ByVal sender As Object, ByVal e As delDocumentLICompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub delDocumentOPCCompletedEventHandler(ByVal sender As Object, ByVal e As delDocumentOPCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub delDocumentPSNDCompletedEventHandler(ByVal sender As Object, ByVal e As delDocumentPSNDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub disconnectCompletedEventHandler(ByVal sender As Object, ByVal e As disconnectCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub exportZipFACompletedEventHandler(ByVal sender As Object, ByVal e As exportZipFACompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub exportZipFPCompletedEventHandler(ByVal sender As Object, ByVal e As exportZipFPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub genNotifyFPCompletedEventHandler(ByVal sender As Object, ByVal e As genNotifyFPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getAziMasterCompletedEventHandler(ByVal sender As Object, ByVal e As getAziMasterCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getCedenteCompletedEventHandler(ByVal sender As Object, ByVal e As getCedenteCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getCodiStateCompletedEventHandler(ByVal sender As Object, ByVal e As getCodiStateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getCodiStateDFCompletedEventHandler(ByVal sender As Object, ByVal e As getCodiStateDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getCodiStateFPCompletedEventHandler(ByVal sender As Object, ByVal e As getCodiStateFPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getCodiStateLICompletedEventHandler(ByVal sender As Object, ByVal e As getCodiStateLICompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getCodiStateNSOCompletedEventHandler(ByVal sender As Object, ByVal e As getCodiStateNSOCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getConsumiByMonthCompletedEventHandler(ByVal sender As Object, ByVal e As getConsumiByMonthCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getConsumiCompletedEventHandler(ByVal sender As Object, ByVal e As getConsumiCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getCorrispettiviFilesCompletedEventHandler(ByVal sender As Object, ByVal e As getCorrispettiviFilesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getCorrispettiviListCompletedEventHandler(ByVal sender As Object, ByVal e As getCorrispettiviListCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getCorrispettivoFileCompletedEventHandler(ByVal sender As Object, ByVal e As getCorrispettivoFileCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentFileCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentFileCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentFileDFCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentFileDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentFileFPCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentFileFPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentFileLICompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentFileLICompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentFileNSOCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentFileNSOCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentFileOPCCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentFileOPCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentFilesAttachCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentFilesAttachCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentFilesAttachFPCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentFilesAttachFPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentFilesAttachOPCCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentFilesAttachOPCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentFilesCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentFilesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentFilesDFCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentFilesDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentFilesFPCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentFilesFPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentFilesLICompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentFilesLICompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentFilesOPCCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentFilesOPCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentsCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentsDFCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentsDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentsFPCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentsFPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentsFilesCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentsFilesCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentsFilesFPCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentsFilesFPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentsFilesNSOCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentsFilesNSOCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentsFilesOPCCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentsFilesOPCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentsFilesPRECCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentsFilesPRECCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentsFilesPSNDCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentsFilesPSNDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentsLICompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentsLICompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentsListCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentsListCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentsListFPCDCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentsListFPCDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentsListFPCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentsListFPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentsListFPHMSCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentsListFPHMSCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentsListNSOCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentsListNSOCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentsListPRECCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentsListPRECCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentsOPCCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentsOPCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getDocumentsPSNDCompletedEventHandler(ByVal sender As Object, ByVal e As getDocumentsPSNDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getEsitoExportCompletedEventHandler(ByVal sender As Object, ByVal e As getEsitoExportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getEsitoImportCompletedEventHandler(ByVal sender As Object, ByVal e As getEsitoImportCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getFatturaFileCompletedEventHandler(ByVal sender As Object, ByVal e As getFatturaFileCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getHubCompletedEventHandler(ByVal sender As Object, ByVal e As getHubCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getNotificationFileCompletedEventHandler(ByVal sender As Object, ByVal e As getNotificationFileCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getNotificationFileDFCompletedEventHandler(ByVal sender As Object, ByVal e As getNotificationFileDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getNotificationFileFPCompletedEventHandler(ByVal sender As Object, ByVal e As getNotificationFileFPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getNotificationFileLICompletedEventHandler(ByVal sender As Object, ByVal e As getNotificationFileLICompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getNotificationFileNSOCompletedEventHandler(ByVal sender As Object, ByVal e As getNotificationFileNSOCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getNotificationFileOPCCompletedEventHandler(ByVal sender As Object, ByVal e As getNotificationFileOPCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getResponsabileConservazioneCompletedEventHandler(ByVal sender As Object, ByVal e As getResponsabileConservazioneCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getStateCompletedEventHandler(ByVal sender As Object, ByVal e As getStateCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getStateDFCompletedEventHandler(ByVal sender As Object, ByVal e As getStateDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getStateFPCompletedEventHandler(ByVal sender As Object, ByVal e As getStateFPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getStateLICompletedEventHandler(ByVal sender As Object, ByVal e As getStateLICompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getStateOPCCompletedEventHandler(ByVal sender As Object, ByVal e As getStateOPCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getStatePSNDCompletedEventHandler(ByVal sender As Object, ByVal e As getStatePSNDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub getUtenteCompletedEventHandler(ByVal sender As Object, ByVal e As getUtenteCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub insCedenteCompletedEventHandler(ByVal sender As Object, ByVal e As insCedenteCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub insConsumiCompletedEventHandler(ByVal sender As Object, ByVal e As insConsumiCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub insFattureCompletedEventHandler(ByVal sender As Object, ByVal e As insFattureCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub insReconsCODICompletedEventHandler(ByVal sender As Object, ByVal e As insReconsCODICompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub insSubfornituraCompletedEventHandler(ByVal sender As Object, ByVal e As insSubfornituraCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub sendCorrispettiviCompletedEventHandler(ByVal sender As Object, ByVal e As sendCorrispettiviCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub sendCorrispettivoCompletedEventHandler(ByVal sender As Object, ByVal e As sendCorrispettivoCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub sendDocumentCompletedEventHandler(ByVal sender As Object, ByVal e As sendDocumentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub sendDocumentDFCompletedEventHandler(ByVal sender As Object, ByVal e As sendDocumentDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub sendDocumentFPCompletedEventHandler(ByVal sender As Object, ByVal e As sendDocumentFPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub sendDocumentLICompletedEventHandler(ByVal sender As Object, ByVal e As sendDocumentLICompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub sendDocumentOPCCompletedEventHandler(ByVal sender As Object, ByVal e As sendDocumentOPCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub sendDocumentPSNDCompletedEventHandler(ByVal sender As Object, ByVal e As sendDocumentPSNDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub sendDocumentsAsyncCompletedEventHandler(ByVal sender As Object, ByVal e As sendDocumentsAsyncCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub sendDocumentsCompletedEventHandler(ByVal sender As Object, ByVal e As sendDocumentsCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub sendDocumentsDFCompletedEventHandler(ByVal sender As Object, ByVal e As sendDocumentsDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub sendDocumentsFPCompletedEventHandler(ByVal sender As Object, ByVal e As sendDocumentsFPCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub sendDocumentsLICompletedEventHandler(ByVal sender As Object, ByVal e As sendDocumentsLICompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub sendDocumentsOPCCompletedEventHandler(ByVal sender As Object, ByVal e As sendDocumentsOPCCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub sendDocumentsPSNDCompletedEventHandler(ByVal sender As Object, ByVal e As sendDocumentsPSNDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub sendIntegrazioneHubSMCompletedEventHandler(ByVal sender As Object, ByVal e As sendIntegrazioneHubSMCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub setCompletedCompletedEventHandler(ByVal sender As Object, ByVal e As setCompletedCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub signAndConfirmDocumentCompletedEventHandler(ByVal sender As Object, ByVal e As signAndConfirmDocumentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub signAndConfirmDocumentDFCompletedEventHandler(ByVal sender As Object, ByVal e As signAndConfirmDocumentDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub signAndConfirmDocumentLICompletedEventHandler(ByVal sender As Object, ByVal e As signAndConfirmDocumentLICompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub signAndConfirmDocumentServiceCompletedEventHandler(ByVal sender As Object, ByVal e As signAndConfirmDocumentServiceCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub signDocumentCompletedEventHandler(ByVal sender As Object, ByVal e As signDocumentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub signDocumentDFCompletedEventHandler(ByVal sender As Object, ByVal e As signDocumentDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub signDocumentLICompletedEventHandler(ByVal sender As Object, ByVal e As signDocumentLICompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub signDocumentServiceCompletedEventHandler(ByVal sender As Object, ByVal e As signDocumentServiceCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ssoAnticipayCompletedEventHandler(ByVal sender As Object, ByVal e As ssoAnticipayCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub ssoDigitalCFOCompletedEventHandler(ByVal sender As Object, ByVal e As ssoDigitalCFOCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub updCedenteCompletedEventHandler(ByVal sender As Object, ByVal e As updCedenteCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub updCedenteProgInvioCompletedEventHandler(ByVal sender As Object, ByVal e As updCedenteProgInvioCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub updSubfornituraCompletedEventHandler(ByVal sender As Object, ByVal e As updSubfornituraCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub valDocumentCompletedEventHandler(ByVal sender As Object, ByVal e As valDocumentCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub valDocumentDFCompletedEventHandler(ByVal sender As Object, ByVal e As valDocumentDFCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub valDocumentLICompletedEventHandler(ByVal sender As Object, ByVal e As valDocumentLICompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0")>  _
    Public Delegate Sub valDocumentPSNDCompletedEventHandler(ByVal sender As Object, ByVal e As valDocumentPSNDCompletedEventArgs)
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class connectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Holds the object array handed over when the asynchronous connect call completes. The
        ''' Result property reads only its first element, so any further elements are carried along
        ''' but never exposed by this class.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend limits construction to code in the same assembly, so a handler attached through
        ''' connectCompletedEventHandler only ever receives a ready-made instance and cannot build
        ''' one. The four arguments are the outcome of one finished call: its result array, the
        ''' exception it raised or Nothing, whether it was cancelled, and the caller's state object.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Visual Basic requires the base constructor call to come first. It records exception,
            ' cancelled and userState so that the inherited Error, Cancelled and UserState
            ' properties report them, and the failure check in Result can act on them.
            MyBase.New(exception, cancelled, userState)
            ' Arrays are reference types, so this keeps the caller's array itself rather than a
            ' copy. Anything that writes to that array after construction changes what Result
            ' returns.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' Throws before any element is read. A non-null exception from the call comes out
                ' wrapped in a TargetInvocationException, and a cancelled call raises
                ' InvalidOperationException, so code reading Result after a failed connect gets
                ' that error instead of a value. Test Error or Cancelled first to avoid the throw.
                Me.RaiseExceptionIfNecessary
                ' Casts element zero to fatelwV2Return. A Nothing element comes back as Nothing,
                ' and an element of an unrelated type fails with InvalidCastException. A Nothing
                ' or empty array also fails at this line.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class disconnectCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Stores the return values of the completed disconnect call. Of these, only index zero is
        ''' ever read, through Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Instances are built inside the assembly when a disconnect finishes and are then passed
        ''' as e to a disconnectCompletedEventHandler. DebuggerStepThrough on the class makes the
        ''' debugger step over this constructor and the Result getter instead of into them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Passing cancelled as True here makes any later read of Result throw, even if results
            ' holds a value, because the base class checks that flag before the array is touched.
            MyBase.New(exception, cancelled, userState)
            ' No null check is made on the array here. A missing array only shows up later, when
            ' Result indexes it, and only if no exception or cancellation was recorded.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' Example: if the disconnect request failed with a network error, that error sits
                ' in Error, and this call rethrows it inside a TargetInvocationException whose
                ' InnerException is the original. The cast below is never reached.
                Me.RaiseExceptionIfNecessary
                ' Returns the one typed result of disconnect, taken directly from the stored
                ' array. The content of that result is not validated here.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getStateCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result array for a finished getState call. It is kept as Object, matching the
        ''' constructor parameter, and is typed only when Result casts index zero.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' userState passes unchanged to the inherited UserState property. A handler of
        ''' getStateCompletedEventHandler can use it to match this completion to the call that began
        ''' it.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Only the exception, cancelled flag and user state go to the base class. The results
            ' array assigned afterwards has no effect on the base class's error or cancellation
            ' state.
            MyBase.New(exception, cancelled, userState)
            ' After this assignment the instance holds all it needs. The field is private and
            ' Result has no setter, so the stored array cannot be swapped out through this class.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' Reading Result twice repeats the check, so for a failed getState it throws each
                ' time. The state it checks is fixed when the instance is constructed.
                Me.RaiseExceptionIfNecessary
                ' Index zero is assumed to exist. With an empty array and no recorded error or
                ' cancellation, this line throws IndexOutOfRangeException rather than returning
                ' Nothing.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getNotificationFileDFCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Carries the outcome array of the DF variant of getNotificationFile. The code is the same
        ''' as in the FP, LI, NSO and OPC classes below apart from the name.
        ''' getNotificationFileDFCompletedEventHandler is the delegate whose e parameter has this
        ''' type.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Receives exception as System.Exception and cancelled as a plain Boolean. Both stay fixed
        ''' for the life of the instance, because the base class exposes them only as read-only
        ''' properties.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' A non-null exception passed here is what RaiseExceptionIfNecessary later wraps and
            ' throws from Result.
            MyBase.New(exception, cancelled, userState)
            ' The field shares its name with the parameter, so Me is needed to reach the field.
            ' Without it, the parameter would be assigned to itself and the field would stay
            ' Nothing.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' This guard keeps a failed or cancelled DF notification request from handing back
                ' a cast of whatever the array holds. Callers that only want to log a failure can
                ' read Error directly without triggering the throw.
                Me.RaiseExceptionIfNecessary
                ' The cast is needed because element zero is stored as Object. The return type is
                ' the same fatelwV2Return used by the connect, disconnect and getState classes
                ' above.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getNotificationFileFPCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Plays the same role for the FP variant: only index zero of this array becomes Result.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Friend Sub New stops code outside the assembly from creating an instance with a made-up
        ''' result. A handler of getNotificationFileFPCompletedEventHandler can read the values set
        ''' here but cannot set them.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' Hands the error, cancel flag and user state to the base class, which stores them and
            ' exposes them as Error, Cancelled and UserState.
            MyBase.New(exception, cancelled, userState)
            ' Stores the array reference as given. Nothing is accepted here without complaint.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' Example: with cancelled True and exception Nothing, this throws
                ' InvalidOperationException. With exception set, it throws a
                ' TargetInvocationException wrapping that exception. With both set, the exception
                ' wins, because Error is tested before Cancelled.
                Me.RaiseExceptionIfNecessary
                ' When the check passes, the value comes straight from element zero of the stored
                ' array, with no further check of its content.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getNotificationFileLICompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Array from the finished LI notification-file request. It stays typed as Object, as the
        ''' constructor received it.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Parameters arrive in the order results, exception, cancelled, userState. Only the last
        ''' three are forwarded to the base class; results is the one piece of data this class adds.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The values stored by this call decide whether RaiseExceptionIfNecessary throws when
            ' Result is read.
            MyBase.New(exception, cancelled, userState)
            ' Keeps the array for Result. The constructor does no casting, so a wrong element type
            ' goes unnoticed until Result is read.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' A handler for getNotificationFileLICompletedEventHandler that reads e.Result
                ' without first testing e.Error or e.Cancelled must be ready for this line to
                ' throw.
                Me.RaiseExceptionIfNecessary
                ' Returns Nothing if the stored element is Nothing. A call with no error and no
                ' cancellation can therefore still yield a null Result, and callers should allow
                ' for it.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getNotificationFileNSOCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Completion payload for the NSO variant. The private field is reachable only through
        ''' Result, which checks for failure before handing it out.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Construction is Friend here too, so instances come only from code in this assembly. They
        ''' reach user code as the e argument of getNotificationFileNSOCompletedEventHandler.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' userState is stored without inspection, and any object, including Nothing, is
            ' accepted.
            MyBase.New(exception, cancelled, userState)
            ' This assignment completes construction. Nothing validates the length or content of
            ' the array.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' Turns a stored failure into an exception at the point of reading. Errors from
                ' the NSO request therefore surface where Result is used, not when the event
                ' fires.
                Me.RaiseExceptionIfNecessary
                ' The value at index zero, cast to fatelwV2Return, is what callers receive. Any
                ' other positions of the array are ignored.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
    '''<remarks/>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public Class getNotificationFileOPCCompletedEventArgs
        Inherits System.ComponentModel.AsyncCompletedEventArgs
        
        ''' <summary>
        ''' Result storage for the OPC variant of getNotificationFile, the last completion class in
        ''' this file. It is written once by the constructor and never changed by this class
        ''' afterwards.
        ''' </summary>
        Private results() As Object
        
        ''' <summary>
        ''' Takes the same four inputs as the sibling classes. results carries the value, exception
        ''' and cancelled decide whether Result throws, and userState reaches the handler of
        ''' getNotificationFileOPCCompletedEventHandler untouched.
        ''' </summary>
        Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
            ' The base class keeps these three values, and AsyncCompletedEventArgs offers no way
            ' to change them after this call.
            MyBase.New(exception, cancelled, userState)
            ' From here on, what Result can return depends only on this array's first element and
            ' the three values given to the base class.
            Me.results = results
        End Sub
        
        '''<remarks/>
        Public ReadOnly Property Result() As fatelwV2Return
            Get
                ' Trace: exception Nothing, cancelled False, and results holding one
                ' fatelwV2Return. The check returns quietly and the next line hands that object
                ' back. Change cancelled to True and the same read throws
                ' InvalidOperationException.
                Me.RaiseExceptionIfNecessary
                ' The cast is the last step. Nothing is cached, so each read of Result repeats
                ' both the check and the cast on the stored array.
                Return CType(Me.results(0),fatelwV2Return)
            End Get
        End Property
    End Class
    
End Namespace
