Imports Xunit

<Collection("stub")>
Public Class PlainDocumentTests

    <Fact>
    Public Sub LargeFileGoesInChunksAndComesBackTheSame()
        Dim token As String = Nothing
        Dim ws As WebServiceALVOVIA.WebServiceALVOVIA = StubFixture.Login(token)
        Dim content(2499999) As Byte
        ' Seed 1 makes the 2,500,000 random bytes the same on every run, so a failure can be
        ' repeated.
        Call New Random(1).NextBytes(content)
        Dim ris As WebServiceALVOVIA.FatelReturn = ws.sendDocument(token, "grande.bin", StubFixture.TempFile(content), "<descrittore/>")
        Assert.Equal(0, ris.code)
        ' The bytes and the name must come back unchanged through the upload and getDocumentFile.
        Dim file As XElement = XElement.Parse(ws.getDocumentFile(token, StubFixture.Documento(ris)).response)
        Assert.Equal("grande.bin", file.@name)
        Assert.Equal(content, Convert.FromBase64String(file.Value))
    End Sub

    <Fact>
    Public Sub FileOverTheLimitIsNotSent()
        Dim token As String = Nothing
        Dim ws As WebServiceALVOVIA.WebServiceALVOVIA = StubFixture.Login(token)
        ' New Byte(20000000) has 20,000,001 bytes.
        Dim grande As String = StubFixture.TempFile(New Byte(20000000) {})
        Dim ris As WebServiceALVOVIA.FatelReturn = ws.sendDocument(token, "troppo.bin", grande, "")
        ' The file is deleted before the asserts so that a failing assert does not leave it in the
        ' temp folder.
        IO.File.Delete(grande)
        ' The oversized upload does not throw: it returns code 0 with no token, and no import
        ' under troppo.bin exists afterwards, so getEsitoImport gives code 3.
        Assert.Equal(0, ris.code)
        Assert.Null(ris.token)
        Assert.Equal(3, ws.getEsitoImport(token, "troppo.bin").code)
    End Sub

    <Fact>
    Public Sub EveryUploadFormGivesAnId()
        Dim token As String = Nothing
        Dim ws As WebServiceALVOVIA.WebServiceALVOVIA = StubFixture.Login(token)
        ' 1,500,000 zero bytes, used both by the path form and by the multi-document form.
        Dim medio As String = StubFixture.TempFile(New Byte(1499999) {})
        Dim descrittore As String = StubFixture.TempFile(Text.Encoding.UTF8.GetBytes("<descrittore/>"))
        For Each ris As WebServiceALVOVIA.FatelReturn In {ws.sendDocumentPath(token, "path.bin", medio, descrittore),
                                                          ws.sendDocumentEncrypt(token, "cifrato.xml", StubFixture.Fattura("01111111111"), "<d/>"),
                                                          ws.sendDocuments(token, "documenti.bin", medio, True)}
            Assert.Equal(0, ris.code)
            Assert.Equal("CARICATO", StubFixture.Documento(ris, "stato"))
            Assert.True(Integer.Parse(StubFixture.Documento(ris)) > 0)
        Next
    End Sub

    <Fact>
    Public Sub StatesRunFromValidatedToCompleted()
        Dim token As String = Nothing
        Dim ws As WebServiceALVOVIA.WebServiceALVOVIA = StubFixture.Login(token)
        Dim id As String = StubFixture.Documento(ws.sendDocument(token, "ciclo.xml", StubFixture.Fattura("02222222222"), ""))
        Assert.Equal("VALIDATO", StubFixture.Documento(ws.valDocument(token, id), "stato"))
        Assert.Equal("FIRMATO", StubFixture.Documento(ws.signDocument(token, id), "stato"))
        ' confDocument takes an array of ids here and a single id elsewhere in these tests.
        Assert.Equal("CONFERMATO", StubFixture.Documento(ws.confDocument(token, New String() {id}), "stato"))
        ' setCompleted moves a confirmed document one step further, to COMPLETATO.
        Assert.Equal("COMPLETATO", StubFixture.Documento(ws.setCompleted(token, id), "stato"))

        Dim servizio As String = StubFixture.Documento(ws.sendDocument(token, "servizio.xml", StubFixture.Fattura("02222222222"), ""))
        ws.valDocument(token, servizio)
        ' signDocumentService signs with the named signature type and stops at FIRMATO, without
        ' confirming.
        Assert.Equal("FIRMATO", StubFixture.Documento(ws.signDocumentService(token, servizio, "firmaremota"), "stato"))

        Dim insieme As String = StubFixture.Documento(ws.sendDocument(token, "insieme.xml", StubFixture.Fattura("02222222222"), ""))
        ws.valDocument(token, insieme)
        ' signAndConfirmDocument runs both steps from VALIDATO; the single-id form takes no
        ' signature type, while the array form below takes one.
        Assert.Equal("CONFERMATO", StubFixture.Documento(ws.signAndConfirmDocument(token, insieme), "stato"))

        Dim conServizio As String = StubFixture.Documento(ws.sendDocument(token, "conservizio.xml", StubFixture.Fattura("02222222222"), ""))
        ws.valDocument(token, conServizio)
        Assert.Equal("CONFERMATO", StubFixture.Documento(ws.signAndConfirmDocument(token, New String() {conServizio}, "firmaremota"), "stato"))
    End Sub

    <Fact>
    Public Sub StepsOutOfOrderOrOnBadFilesAreRefused()
        Dim token As String = Nothing
        Dim ws As WebServiceALVOVIA.WebServiceALVOVIA = StubFixture.Login(token)
        Dim id As String = StubFixture.Documento(ws.sendDocument(token, "presto.xml", StubFixture.Fattura("03333333333"), ""))
        ' Signing or confirming a document that is only CARICATO is refused with code 5, the
        ' state-not-allowed code.
        Assert.Equal(5, ws.signDocument(token, id).code)
        Assert.Equal(5, ws.confDocument(token, id).code)

        ' A file that is not XML is accepted on upload; the fault shows only at validation, which
        ' moves it to SCARTATO and fills errore.
        Dim rotto As String = StubFixture.Documento(ws.sendDocument(token, "rotto.xml", StubFixture.TempFile(Text.Encoding.UTF8.GetBytes("non xml")), ""))
        Dim ris As WebServiceALVOVIA.FatelReturn = ws.valDocument(token, rotto)
        Assert.Equal("SCARTATO", StubFixture.Documento(ris, "stato"))
        Assert.NotNull(StubFixture.Documento(ris, "errore"))
    End Sub

    <Fact>
    Public Sub InquiryGivesStatesMetadataAndFilteredLists()
        Dim token As String = Nothing
        Dim ws As WebServiceALVOVIA.WebServiceALVOVIA = StubFixture.Login(token)
        Dim id As String = StubFixture.Documento(ws.sendDocument(token, "cerca.xml", StubFixture.Fattura("04444444444"), ""))
        Dim altro As String = StubFixture.Documento(ws.sendDocument(token, "altro.xml", StubFixture.Fattura("04444444444"), ""))
        ws.valDocument(token, altro)

        Dim stati As XElement = XElement.Parse(ws.getState(token, New String() {id, "999999"}).response)
        ' Each asked id gets an entry in the order asked, with NON_TROVATO for one that does not
        ' exist.
        Assert.Equal({"CARICATO", "NON_TROVATO"}, stati.<documento>.Select(Function(d) d.@stato).ToArray())
        Dim documento As XElement = XElement.Parse(ws.getDocuments(token, New String() {id}).response).<documento>.Single()
        Assert.Equal("04444444444", documento.@idCodice)
        Assert.Equal("CF04444444444", documento.@codiceFiscale)
        ' The document's data is the day of upload.
        Assert.Equal(Date.Today.ToString("yyyy-MM-dd"), documento.@data)

        Dim oggi As String = Date.Today.ToString("yyyy-MM-dd")
        ' lista fixes the end date to today and the country to IT; an empty argument applies no
        ' filter, as the second call shows by finding altro with no start date.
        Dim lista As Func(Of String, String, String, String, String()) =
            Function(dal, idCodice, codiceFiscale, stato) XElement.Parse(ws.getDocumentsList(token, dal, oggi, "IT", idCodice, codiceFiscale, stato).response).<documento>.Select(Function(d) d.@id).ToArray()
        Assert.Equal({id, altro}, lista(oggi, "04444444444", "", ""))
        ' Only altro was validated, so filtering on VALIDATO leaves id out.
        Assert.Equal({altro}, lista("", "04444444444", "CF04444444444", "VALIDATO"))
        ' Starting tomorrow leaves out both documents uploaded today.
        Assert.Empty(lista(Date.Today.AddDays(1).ToString("yyyy-MM-dd"), "04444444444", "", ""))
        Assert.Empty(lista("", "04444444444", "CF00000000000", ""))

        ' getEsitoImport looks a document up by the uploaded file name and returns its id.
        Assert.Equal(altro, StubFixture.Documento(ws.getEsitoImport(token, "altro.xml")))
    End Sub

    <Fact>
    Public Sub DownloadsGiveTheFilesAndTheDeliveryNotice()
        Dim token As String = Nothing
        Dim ws As WebServiceALVOVIA.WebServiceALVOVIA = StubFixture.Login(token)
        Dim id As String = StubFixture.Documento(ws.sendDocument(token, "scarica.xml", StubFixture.Fattura("05555555555"), "<descrittore/>"))
        ' No delivery notice exists before confirmation, so asking for it gives code 3.
        Assert.Equal(3, ws.getNotificationFile(token, id, "scarica_RC_001.xml").code)
        ws.valDocument(token, id)
        ws.signAndConfirmDocument(token, id)

        Dim notifica As XElement = XElement.Parse(ws.getNotificationFile(token, id, "scarica_RC_001.xml").response)
        ' The notice is XML whose IdentificativoSdI is the document id.
        Assert.Equal(id, XElement.Parse(Text.Encoding.UTF8.GetString(Convert.FromBase64String(notifica.Value))).<IdentificativoSdI>.Value)
        Assert.Equal({"scarica.xml", "scarica_RC_001.xml"}, XElement.Parse(ws.getDocumentFiles(token, id).response).<file>.Select(Function(f) f.@name).ToArray())
        Dim allegati As XElement = XElement.Parse(ws.getDocumentFilesAttach(token, id).response)
        ' The descriptor sent at upload comes back as the last attachment.
        Assert.Equal("<descrittore/>", Text.Encoding.UTF8.GetString(Convert.FromBase64String(allegati.<file>.Last().Value)))
    End Sub

    <Fact>
    Public Sub DeleteRemovesTheDocumentUntilConfirmed()
        Dim token As String = Nothing
        Dim ws As WebServiceALVOVIA.WebServiceALVOVIA = StubFixture.Login(token)
        Dim id As String = StubFixture.Documento(ws.sendDocument(token, "via.xml", StubFixture.Fattura("06666666666"), ""))
        Assert.Equal(0, ws.delDocument(token, id).code)
        Assert.Equal("NON_TROVATO", StubFixture.Documento(ws.getState(token, id), "stato"))

        Dim confermato As String = StubFixture.Documento(ws.sendDocument(token, "resta.xml", StubFixture.Fattura("06666666666"), ""))
        ws.valDocument(token, confermato)
        ws.signAndConfirmDocument(token, confermato)
        ' Delete works while the document is only uploaded; after confirmation it is refused with
        ' code 5.
        Assert.Equal(5, ws.delDocument(token, confermato).code)
    End Sub
End Class
