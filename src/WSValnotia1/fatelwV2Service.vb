' Sets up a SOAP-over-HTTP client, built on SoapHttpClientProtocol, that takes its endpoint from
' an application settings value and chooses default credentials based on where that endpoint
' lives. A long run of private SendOrPostCallback fields, one per service operation name, and one
' public completion event make up the rest of the state. The constructor, the shadowing Url
' property and the shadowing UseDefaultCredentials property share the private
' useDefaultCredentialsSetExplicitly flag. That flag records whether the credential setting came
' only from the automatic local-file rule. The constructor must assign Url before it decides on
' credentials, because that decision tests the URL it just stored.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSValnotia1
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("System.Web.Services", "4.8.4084.0"),  _
     System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.ComponentModel.DesignerCategoryAttribute("code"),  _
     System.Web.Services.WebServiceBindingAttribute(Name:="fatelwV2Binding", [Namespace]:="urn:ws.fatelw.valnotia.it")>  _
    Partial Public Class fatelwV2Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Each field in this run is a SendOrPostCallback, the delegate type that
        ''' SoapHttpClientProtocol.InvokeAsync takes for completion. Each is declared without an
        ''' initializer, so each starts as Nothing. The field names follow the operation names, so
        ''' this one matches by name the public sendDocumentsAsyncCompleted event at the end of the
        ''' class.
        ''' </summary>
        Private sendDocumentsAsyncOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sendDocumentsDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sendDocumentsLIOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sendDocumentsFPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private setCompletedOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCedenteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private insCedenteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updCedenteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updCedenteProgInvioOperationCompleted As System.Threading.SendOrPostCallback
        
        Private insConsumiOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getAziMasterOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getUtenteOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getHubOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentsListFPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentsListFPCDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentsListFPHMSOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentsListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentsListNSOOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentsListPRECOperationCompleted As System.Threading.SendOrPostCallback
        
        Private genNotifyFPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getEsitoImportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getConsumiOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getConsumiByMonthOperationCompleted As System.Threading.SendOrPostCallback
        
        Private insFattureOperationCompleted As System.Threading.SendOrPostCallback
        
        Private insSubfornituraOperationCompleted As System.Threading.SendOrPostCallback
        
        Private updSubfornituraOperationCompleted As System.Threading.SendOrPostCallback
        
        Private billing_pwdchangeOperationCompleted As System.Threading.SendOrPostCallback
        
        Private billing_pwdchange_partnerOperationCompleted As System.Threading.SendOrPostCallback
        
        Private billing_flactivechange_masterOperationCompleted As System.Threading.SendOrPostCallback
        
        Private billing_getfilesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private coordinator_subfornituraOperationCompleted As System.Threading.SendOrPostCallback
        
        Private insReconsCODIOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getResponsabileConservazioneOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sendIntegrazioneHubSMOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ssoAnticipayOperationCompleted As System.Threading.SendOrPostCallback
        
        Private ssoDigitalCFOOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentFilesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentFilesAttachOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentFilesFPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentFilesAttachFPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentFilesDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentFilesLIOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentFilesOPCOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentFilesAttachOPCOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getFatturaFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private valDocumentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private valDocumentDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private valDocumentLIOperationCompleted As System.Threading.SendOrPostCallback
        
        Private valDocumentPSNDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private chkDocumentLIOperationCompleted As System.Threading.SendOrPostCallback
        
        Private chkDocumentDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private signDocumentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private signDocumentServiceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private signDocumentDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private signDocumentLIOperationCompleted As System.Threading.SendOrPostCallback
        
        Private signAndConfirmDocumentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private signAndConfirmDocumentServiceOperationCompleted As System.Threading.SendOrPostCallback
        
        Private signAndConfirmDocumentDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private signAndConfirmDocumentLIOperationCompleted As System.Threading.SendOrPostCallback
        
        Private confDocumentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private confDocumentDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private confDocumentLIOperationCompleted As System.Threading.SendOrPostCallback
        
        Private confDocumentPSNDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private confDocumentOPCOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sendCorrispettiviOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sendCorrispettivoOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCorrispettivoFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCorrispettiviFilesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCorrispettiviListOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sendDocumentOPCOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sendDocumentsOPCOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sendDocumentPSNDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sendDocumentsPSNDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sendDocumentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sendDocumentDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sendDocumentLIOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sendDocumentFPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private sendDocumentsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getStateFPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getStateDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getStateLIOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getStateOPCOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getStatePSNDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCodiStateOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCodiStateFPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCodiStateDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCodiStateLIOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getCodiStateNSOOperationCompleted As System.Threading.SendOrPostCallback
        
        Private delDocumentOperationCompleted As System.Threading.SendOrPostCallback
        
        Private delDocumentDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private delDocumentLIOperationCompleted As System.Threading.SendOrPostCallback
        
        Private delDocumentOPCOperationCompleted As System.Threading.SendOrPostCallback
        
        Private delDocumentPSNDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentsOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentsFPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentsDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentsLIOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentsOPCOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentsPSNDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private exportZipFAOperationCompleted As System.Threading.SendOrPostCallback
        
        Private exportZipFPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getEsitoExportOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentFileFPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentFileDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentFileLIOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentFileNSOOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentFileOPCOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentsFilesOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentsFilesFPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentsFilesNSOOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentsFilesOPCOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentsFilesPSNDOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getDocumentsFilesPRECOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getNotificationFileOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getNotificationFileFPOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getNotificationFileDFOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getNotificationFileLIOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getNotificationFileNSOOperationCompleted As System.Threading.SendOrPostCallback
        
        Private getNotificationFileOPCOperationCompleted As System.Threading.SendOrPostCallback
        
        Private disconnectOperationCompleted As System.Threading.SendOrPostCallback
        
        Private connectOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Neither the constructor nor the two properties assigns this or any other callback field,
        ''' so all of them still hold Nothing when construction ends.
        ''' </summary>
        Private getStateOperationCompleted As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' False only while the credential setting is the one the constructor chose automatically
        ''' for a local file-system URL. Any assignment through the UseDefaultCredentials property
        ''' sets it to True, and the constructor sets it to True at once for a non-local URL. The
        ''' Url setter reads it to decide whether it may switch default credentials off.
        ''' </summary>
        Private useDefaultCredentialsSetExplicitly As Boolean
        
        '''<remarks/>
        Public Sub New()
            ' The base constructor runs first, so the inherited protocol state is initialised
            ' before the shadowed members below touch it.
            MyBase.New
            ' This assignment goes through the shadowed Url setter, not MyBase.Url. The flag still
            ' holds its default of False here, so the setter's credential test compares against
            ' whatever the base URL held before this line.
            Me.Url = My.MySettings.Default.WebServiceALVOVIA_WSValnotia1_fatelwV2Service
            ' IsLocalFileSystemWebService is the inherited check for an endpoint on the local file
            ' system rather than a network address. For example, a settings value that points at a
            ' local path enables default credentials here, while an http address takes the Else
            ' branch.
            If (Me.IsLocalFileSystemWebService(Me.Url) = true) Then
                ' This goes through the shadowed property, whose setter also raises the flag to
                ' True.
                Me.UseDefaultCredentials = true
                ' This must come after the previous line, because it resets the flag the property
                ' setter just raised. That marks the credential choice as automatic, so a later
                ' move to a non-local Url can undo it.
                Me.useDefaultCredentialsSetExplicitly = false
            Else
                ' For a non-local endpoint the credential setting counts as already decided, so
                ' later Url changes never alter UseDefaultCredentials.
                Me.useDefaultCredentialsSetExplicitly = true
            End If
        End Sub
        
        '''<remarks/>
        Public Shadows Property Url() As String
            Get
                ' Shadows hides the base property only when the object is used through this type.
                ' Code holding the object as SoapHttpClientProtocol reaches the base Url and skips
                ' the setter's credential rule.
                Return MyBase.Url
            End Get
            Set
                ' All three conditions must hold: the current URL is local, the credential choice
                ' was automatic, and the new URL is not local. Trace: after construction with a
                ' local path, credentials are True and the flag is False, so setting an http
                ' address turns credentials off. Setting another local path instead, or setting
                ' any URL after a caller has assigned UseDefaultCredentials, leaves credentials
                ' unchanged.
                If (((Me.IsLocalFileSystemWebService(MyBase.Url) = true)  _
                            AndAlso (Me.useDefaultCredentialsSetExplicitly = false))  _
                            AndAlso (Me.IsLocalFileSystemWebService(value) = false)) Then
                    ' This writes the base property directly so the flag stays False. Going
                    ' through the shadowed property would mark the choice as explicit.
                    MyBase.UseDefaultCredentials = false
                End If
                ' The URL is stored only after the test, because the test compares the old URL
                ' still in MyBase.Url with the incoming value.
                MyBase.Url = value
            End Set
        End Property
        
        '''<remarks/>
        Public Shadows Property UseDefaultCredentials() As Boolean
            Get
                Return MyBase.UseDefaultCredentials
            End Get
            Set
                MyBase.UseDefaultCredentials = value
                ' Any caller assignment counts as explicit, even one that repeats the current
                ' value. After that, the Url setter leaves credentials alone for the life of the
                ' object.
                Me.useDefaultCredentialsSetExplicitly = true
            End Set
        End Property
        
        '''<remarks/>
        Public Event sendDocumentsAsyncCompleted As sendDocumentsAsyncCompletedEventHandler
        
    End Class
    
End Namespace
