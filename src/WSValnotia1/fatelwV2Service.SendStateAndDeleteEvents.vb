' Declares the completion events of a SOAP client proxy for a document web service. The events
' cover sending documents, querying document state and state codes, deleting documents and
' retrieving documents. Since the class derives from SoapHttpClientProtocol, its operations travel
' as SOAP messages over HTTP. Each event has its own handler delegate type, so a subscriber
' receives the results of only one operation.
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace WSValnotia1

    Partial Public Class fatelwV2Service
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol

        ''' <summary>
        ''' Callers subscribe with AddHandler or through a WithEvents field. Raising an event that
        ''' has no handlers does nothing, so a completion nobody listens to goes unobserved.
        ''' </summary>
        Public Event sendDocumentsOPCCompleted As sendDocumentsOPCCompletedEventHandler

        Public Event sendDocumentPSNDCompleted As sendDocumentPSNDCompletedEventHandler

        Public Event sendDocumentsPSNDCompleted As sendDocumentsPSNDCompletedEventHandler

        Public Event sendDocumentCompleted As sendDocumentCompletedEventHandler

        Public Event sendDocumentDFCompleted As sendDocumentDFCompletedEventHandler

        Public Event sendDocumentLICompleted As sendDocumentLICompletedEventHandler

        Public Event sendDocumentFPCompleted As sendDocumentFPCompletedEventHandler

        Public Event sendDocumentsCompleted As sendDocumentsCompletedEventHandler

        Public Event getStateFPCompleted As getStateFPCompletedEventHandler

        Public Event getStateDFCompleted As getStateDFCompletedEventHandler

        Public Event getStateLICompleted As getStateLICompletedEventHandler

        Public Event getStateOPCCompleted As getStateOPCCompletedEventHandler

        Public Event getStatePSNDCompleted As getStatePSNDCompletedEventHandler

        ''' <summary>
        ''' The getCodiState events take the same suffixes as the getState events, but add NSO and
        ''' have no OPC or PSND variant.
        ''' </summary>
        Public Event getCodiStateCompleted As getCodiStateCompletedEventHandler

        Public Event getCodiStateFPCompleted As getCodiStateFPCompletedEventHandler

        Public Event getCodiStateDFCompleted As getCodiStateDFCompletedEventHandler

        Public Event getCodiStateLICompleted As getCodiStateLICompletedEventHandler

        Public Event getCodiStateNSOCompleted As getCodiStateNSOCompletedEventHandler

        ''' <summary>
        ''' The deletion events use the same suffixes as the send events, except that no FP deletion
        ''' event is declared.
        ''' </summary>
        Public Event delDocumentCompleted As delDocumentCompletedEventHandler

        Public Event delDocumentDFCompleted As delDocumentDFCompletedEventHandler

        Public Event delDocumentLICompleted As delDocumentLICompletedEventHandler

        Public Event delDocumentOPCCompleted As delDocumentOPCCompletedEventHandler

        Public Event delDocumentPSNDCompleted As delDocumentPSNDCompletedEventHandler

        ''' <summary>
        ''' Document retrieval has a single event, with no per-suffix variants.
        ''' </summary>
        Public Event getDocumentsCompleted As getDocumentsCompletedEventHandler

    End Class

End Namespace
