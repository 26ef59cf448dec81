Imports Xunit

''' <summary>
''' Starts the stand-in fatelwV2 server in-process, at the address the library's setting names,
''' once for all test classes of the "stub" collection.
''' </summary>
Public Class StubFixture
    Implements IDisposable

    Private ReadOnly server As FatelwStub.FatelwServer

    Public Sub New()
        Dim url As New Uri(New WebServiceALVOVIA.WSValnotia1.fatelwV2Service().Url)
        server = New FatelwStub.FatelwServer(url.GetLeftPart(UriPartial.Authority) & "/")
        server.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        server.Stop()
    End Sub

    ''' <summary>
    ''' A new wrapper, logged in as a user of utenti.xml; its token comes back in token.
    ''' </summary>
    Public Shared Function Login(ByRef token As String, Optional ByVal user As String = "mrossi") As WebServiceALVOVIA.WebServiceALVOVIA
        Dim ws As New WebServiceALVOVIA.WebServiceALVOVIA
        If user = "mrossi" Then
            token = ws.Connect("mrossi", "rossi2026", "AZ001").token
        Else
            token = ws.Connect("lbianchi", "bianchi2026", "AZ002").token
        End If
        Return ws
    End Function

    ''' <summary>
    ''' A temporary invoice file of this supplier, for that cessionario and codice destinatario.
    ''' </summary>
    Public Shared Function Fattura(ByVal idCodice As String, Optional ByVal cessionario As String = "09876543210", Optional ByVal destinatario As String = "ABC1234") As String
        Return TempFile(Text.Encoding.UTF8.GetBytes(
            <FatturaElettronica>
                <FatturaElettronicaHeader>
                    <DatiTrasmissione><CodiceDestinatario><%= destinatario %></CodiceDestinatario></DatiTrasmissione>
                    <CedentePrestatore><DatiAnagrafici>
                        <IdFiscaleIVA><IdPaese>IT</IdPaese><IdCodice><%= idCodice %></IdCodice></IdFiscaleIVA>
                        <CodiceFiscale>CF<%= idCodice %></CodiceFiscale>
                    </DatiAnagrafici></CedentePrestatore>
                    <CessionarioCommittente><DatiAnagrafici>
                        <IdFiscaleIVA><IdPaese>IT</IdPaese><IdCodice><%= cessionario %></IdCodice></IdFiscaleIVA>
                    </DatiAnagrafici></CessionarioCommittente>
                </FatturaElettronicaHeader>
            </FatturaElettronica>.ToString()))
    End Function

    Public Shared Function TempFile(ByVal content As Byte()) As String
        Dim path As String = IO.Path.GetTempFileName()
        IO.File.WriteAllBytes(path, content)
        Return path
    End Function

    ''' <summary>
    ''' The id, or another attribute, of the first documento in a reply.
    ''' </summary>
    Public Shared Function Documento(ByVal ris As WebServiceALVOVIA.FatelReturn, Optional ByVal attribute As String = "id") As String
        Return XElement.Parse(ris.response).DescendantsAndSelf("documento").First().Attribute(attribute)?.Value
    End Function
End Class

<CollectionDefinition("stub")>
Public Class StubCollection
    Implements ICollectionFixture(Of StubFixture)
End Class
