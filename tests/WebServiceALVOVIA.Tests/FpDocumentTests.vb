Imports Xunit

<Collection("stub")>
Public Class FpDocumentTests

    Private token As String
    ''' <summary>
    ''' As in the other test classes, xUnit gives each test its own instance and so its own login.
    ''' </summary>
    Private ReadOnly ws As WebServiceALVOVIA.WebServiceALVOVIA = StubFixture.Login(token)

    Private Function Ricevi(ByVal fileName As String, ByVal cessionario As String, Optional ByVal destinatario As String = "ABC1234") As String
        ' Uploads a passive invoice from 08888888888 to the given cessionario and destinatario
        ' with state RICEVUTO and returns the document id.
        Return StubFixture.Documento(ws.sendDocumentFP(token, fileName, StubFixture.Fattura("08888888888", cessionario, destinatario), "<d/>", "RICEVUTO"))
    End Function

    <Fact>
    Public Sub EveryUploadFormKeepsTheStatoGiven()
        Dim fattura As String = StubFixture.Fattura("08888888888", "01000000001")
        Dim descrittore As String = StubFixture.TempFile(Text.Encoding.UTF8.GetBytes("<descrittore/>"))
        Dim medio As String = StubFixture.TempFile(New Byte(1099999) {})
        ' An empty stato comes back as RICEVUTO; each of the other forms keeps the stato it was
        ' sent.
        Assert.Equal("RICEVUTO", StubFixture.Documento(ws.sendDocumentFP(token, "uno.xml", fattura, "<d/>", ""), "stato"))
        Assert.Equal("CONSEGNATO", StubFixture.Documento(ws.sendDocumentPathFP(token, "due.xml", fattura, descrittore, "CONSEGNATO"), "stato"))
        Assert.Equal("ACCETTATO", StubFixture.Documento(ws.sendDocumentFPEncrypt(token, "tre.xml", fattura, "<d/>", "ACCETTATO"), "stato"))
        Assert.Equal("RIFIUTATO", StubFixture.Documento(ws.sendDocumentsFP(token, "quattro.bin", medio, True, "RIFIUTATO"), "stato"))
    End Sub

    <Fact>
    Public Sub ListsFilterByDatesCessionarioAndDestinatario()
        Dim oggi As String = Date.Today.ToString("yyyy-MM-dd")
        Dim primo As String = Ricevi("primo.xml", "01000000002", "DEST001")
        Dim secondo As String = Ricevi("secondo.xml", "01000000002", "DEST002")
        Ricevi("altro.xml", "01000000003", "DEST001")
        Dim ids As Func(Of WebServiceALVOVIA.FatelReturn, String()) = Function(ris) XElement.Parse(ris.response).<documento>.Select(Function(d) d.@id).ToArray()

        ' Both of today's documents for 01000000002 come back in upload order; altro.xml has
        ' another cessionario and is left out.
        Assert.Equal({primo, secondo}, ids(ws.getDocumentsListFP(token, True, oggi, oggi, "01000000002")))
        ' An empty start date sets no lower bound, and a range ending yesterday leaves out
        ' documents received today.
        Assert.Empty(ids(ws.getDocumentsListFP(token, True, "", Date.Today.AddDays(-1).ToString("yyyy-MM-dd"), "01000000002")))
        Assert.Equal({secondo}, ids(ws.getDocumentsListFPCD(token, True, "", "", "01000000002", "DEST002")))

        ws.getDocumentFileFP(token, primo, "gestionale", False)
        ' After getDocumentFileFP for gestionale on primo, the listing with False no longer
        ' returns it, while the one with True still does.
        Assert.Equal({secondo}, ids(ws.getDocumentsListFP(token, False, "", "", "01000000002")))
        Assert.Equal({primo, secondo}, ids(ws.getDocumentsListFP(token, True, "", "", "01000000002")))
    End Sub

    <Fact>
    Public Sub InquiryGivesStatesAndMetadata()
        Dim id As String = Ricevi("stato.xml", "01000000004", "DEST004")
        ' An unknown id gets its own NON_TROVATO entry, in the order asked, rather than an error
        ' code.
        Assert.Equal({"RICEVUTO", "NON_TROVATO"}, XElement.Parse(ws.getStateFP(token, New String() {id, "999999"}).response).<documento>.Select(Function(d) d.@stato).ToArray())
        Dim documento As XElement = XElement.Parse(ws.getDocumentsFP(token, id).response).<documento>.Single()
        Assert.Equal("01000000004", documento.@idCessionario)
        Assert.Equal("DEST004", documento.@codiceDestinatario)
        Assert.Equal("08888888888", documento.@idCodice)
    End Sub

    <Fact>
    Public Sub DownloadsAndTheOutcomeNotice()
        Dim id As String = Ricevi("esito.xml", "01000000005")
        Dim altro As String = Ricevi("estraneo.xml", "01000000006")
        Dim ris As WebServiceALVOVIA.FatelReturn = ws.genNotifyFP(token, New String() {id}, "EC01", "Accettata", "01000000005")
        Assert.Equal("NOTIFICATO", StubFixture.Documento(ris, "stato"))
        ' altro has cessionario 01000000006, not the one passed, so the notice is refused with
        ' code 3 and its state stays RICEVUTO.
        Assert.Equal(3, ws.genNotifyFP(token, altro, "EC02", "Rifiutata", "01000000005").code)
        Assert.Equal("RICEVUTO", StubFixture.Documento(ws.getStateFP(token, altro), "stato"))

        ' The outcome notice is named after the invoice file with _EC_001 and carries the esito
        ' and description sent to genNotifyFP.
        Dim notifica As XElement = XElement.Parse(ws.getNotificationFileFP(token, id, "esito_EC_001.xml", "gestionale").response)
        Dim esito As XElement = XElement.Parse(Text.Encoding.UTF8.GetString(Convert.FromBase64String(notifica.Value)))
        Assert.Equal("EC01", esito.<Esito>.Value)
        Assert.Equal("Accettata", esito.<Descrizione>.Value)

        Dim fattura As XElement = XElement.Parse(ws.getDocumentFileFP(token, id, "gestionale", False).response)
        Assert.Equal("01000000005", XElement.Parse(Text.Encoding.UTF8.GetString(Convert.FromBase64String(fattura.Value))).Descendants("CessionarioCommittente").Descendants("IdCodice").Single().Value)
        Assert.Equal({"esito.xml", "esito_EC_001.xml"}, XElement.Parse(ws.getDocumentFilesFP(token, id, "gestionale", False).response).<file>.Select(Function(f) f.@name).ToArray())
        ' The attachment form returns one file more than the two named by getDocumentFilesFP.
        Assert.Equal(3, XElement.Parse(ws.getDocumentFilesAttachFP(token, id, "gestionale", False).response).<file>.Count())
        Assert.Equal("esito_EC_001.xml", XElement.Parse(ws.getFatturaFile(token, id, 1).response).@name)
        ' getFatturaFile picks one file by index: 1 is the notice, and 2 gives code 3.
        Assert.Equal(3, ws.getFatturaFile(token, id, 2).code)
    End Sub

    <Fact>
    Public Sub UnsignP7MTakesTheInvoiceOutOfItsSignature()
        Dim firmata As String = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "firmata.xml.p7m")
        Dim id As String = StubFixture.Documento(ws.sendDocumentFP(token, "firmata.xml.p7m", firmata, "", ""))
        Dim busta As XElement = XElement.Parse(ws.getDocumentFileFP(token, id, "gestionale", False).response)
        ' With the last argument False, the download is the signed envelope unchanged.
        Assert.Equal(IO.File.ReadAllBytes(firmata), Convert.FromBase64String(busta.Value))
        Dim fattura As XElement = XElement.Parse(ws.getDocumentFileFP(token, id, "gestionale", True).response)
        ' With True, the signed content is taken out and the name loses its .p7m ending.
        Assert.Equal("firmata.xml", fattura.@name)
        Assert.Equal("<FatturaElettronica><Firmata/></FatturaElettronica>", Text.Encoding.UTF8.GetString(Convert.FromBase64String(fattura.Value)))
    End Sub
End Class
