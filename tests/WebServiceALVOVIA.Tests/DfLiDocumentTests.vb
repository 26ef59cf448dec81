Imports Xunit

''' <summary>
''' The DF and LI channels take the same paths, so each test runs for both.
''' </summary>
<Collection("stub")>
Public Class DfLiDocumentTests

    Private token As String
    ''' <summary>
    ''' xUnit builds a new instance for every test, so each test logs in on its own; Chiama sends
    ''' whatever token holds after it has been given to Login.
    ''' </summary>
    Private ReadOnly ws As WebServiceALVOVIA.WebServiceALVOVIA = StubFixture.Login(token)

    Private Function Chiama(ByVal metodo As String, ByVal ParamArray args() As Object) As WebServiceALVOVIA.FatelReturn
        ' CallByName resolves the method at run time, which lets a test build names such as
        ' "sendDocument" & "LI"; token is put before the given arguments, and a wrong name or a
        ' method not returning FatelReturn fails only when the test runs.
        Return CType(CallByName(ws, metodo, CallType.Method, New Object() {token}.Concat(args).ToArray()), WebServiceALVOVIA.FatelReturn)
    End Function

    Private Function Carica(ByVal canale As String, ByVal fileName As String) As String
        ' Uploads an invoice of supplier 07777777777 with an empty descriptor and returns what
        ' StubFixture.Documento reads from the reply, the id the other calls take.
        Return StubFixture.Documento(Chiama("sendDocument" & canale, fileName, StubFixture.Fattura("07777777777"), ""))
    End Function

    <Theory, InlineData("DF"), InlineData("LI")>
    Public Sub EveryUploadFormKeepsTheFile(ByVal canale As String)
        Dim fattura As String = StubFixture.Fattura("07777777777")
        Dim descrittore As String = StubFixture.TempFile(Text.Encoding.UTF8.GetBytes("<descrittore/>"))
        ' New Byte(1199999) has 1,200,000 zero bytes, since the bound is the last index.
        Dim medio As String = StubFixture.TempFile(New Byte(1199999) {})
        For Each ris As WebServiceALVOVIA.FatelReturn In {Chiama("sendDocument" & canale, "uno.xml", fattura, "<d/>"),
                                                          Chiama("sendDocumentPath" & canale, "due.bin", medio, descrittore),
                                                          Chiama("sendDocument" & canale & "Encrypt", "tre.xml", fattura, "<d/>"),
                                                          Chiama("sendDocuments" & canale, "quattro.bin", medio, True)}
            Assert.Equal(0, ris.code)
            Dim file As XElement = XElement.Parse(Chiama("getDocumentFile" & canale, StubFixture.Documento(ris)).response)
            ' The stored name chooses the source: uno.xml and tre.xml end in .xml and must match
            ' the invoice, due.bin and quattro.bin the zero-filled file.
            Assert.Equal(IO.File.ReadAllBytes(If(file.@name.EndsWith(".xml"), fattura, medio)), Convert.FromBase64String(file.Value))
        Next
    End Sub

    <Theory, InlineData("DF"), InlineData("LI")>
    Public Sub CheckTellsHashAndXml(ByVal canale As String)
        Dim esito As XElement = XElement.Parse(Chiama("chkDocument" & canale, "buono.xml", StubFixture.Fattura("07777777777")).response)
        Assert.Equal("OK", esito.@hash)
        Assert.Equal("OK", esito.@xml)
        ' An unclosed element still gets hash OK but xml KO, so the two checks are reported apart.
        esito = XElement.Parse(Chiama("chkDocument" & canale, "cattivo.xml", StubFixture.TempFile(Text.Encoding.UTF8.GetBytes("<aperto>"))).response)
        Assert.Equal("OK", esito.@hash)
        Assert.Equal("KO", esito.@xml)
    End Sub

    <Theory, InlineData("DF"), InlineData("LI")>
    Public Sub StatesRunToConfirmedWithTheNotice(ByVal canale As String)
        Dim id As String = Carica(canale, "passi.xml")
        ' Signing a document that is only uploaded is refused with code 5; it must be validated
        ' first.
        Assert.Equal(5, Chiama("signDocument" & canale, id, "firmaremota").code)
        Assert.Equal("VALIDATO", StubFixture.Documento(Chiama("valDocument" & canale, id), "stato"))
        Assert.Equal("FIRMATO", StubFixture.Documento(Chiama("signDocument" & canale, id, "firmaremota"), "stato"))
        Assert.Equal("CONFERMATO", StubFixture.Documento(Chiama("confDocument" & canale, id), "stato"))

        Dim insieme As String = Carica(canale, "insieme.xml")
        Chiama("valDocument" & canale, insieme)
        Assert.Equal("CONFERMATO", StubFixture.Documento(Chiama("signAndConfirmDocument" & canale, insieme, "firmaremota"), "stato"))

        Dim documento As XElement = XElement.Parse(Chiama("getDocuments" & canale, id).response).<documento>.Single()
        Assert.Equal("07777777777", documento.@idCodice)
        Assert.Equal("CONFERMATO", StubFixture.Documento(Chiama("getState" & canale, id), "stato"))
        ' Confirmation adds a notice named after the uploaded file with _RC_001, listed after it.
        Assert.Equal({"passi.xml", "passi_RC_001.xml"}, XElement.Parse(Chiama("getDocumentFiles" & canale, id).response).<file>.Select(Function(f) f.@name).ToArray())
        Assert.Equal(0, Chiama("getNotificationFile" & canale, id, "passi_RC_001.xml").code)
        ' The notice belongs to passi.xml, so asking for it under the other document gives code 3.
        Assert.Equal(3, Chiama("getNotificationFile" & canale, insieme, "passi_RC_001.xml").code)
        ' The plain getState does not find an id made on the DF or LI channel.
        Assert.Equal("NON_TROVATO", StubFixture.Documento(ws.getState(token, id), "stato"))
    End Sub

    <Theory, InlineData("DF"), InlineData("LI")>
    Public Sub DeleteRemovesTheDocumentUntilConfirmed(ByVal canale As String)
        Dim id As String = Carica(canale, "via.xml")
        Assert.Equal(0, Chiama("delDocument" & canale, id).code)
        Assert.Equal("NON_TROVATO", StubFixture.Documento(Chiama("getState" & canale, id), "stato"))

        Dim confermato As String = Carica(canale, "resta.xml")
        Chiama("valDocument" & canale, confermato)
        Chiama("signAndConfirmDocument" & canale, confermato, "")
        ' Once confirmed, the same delete is refused with code 5.
        Assert.Equal(5, Chiama("delDocument" & canale, confermato).code)
    End Sub
End Class
