Imports Xunit

<Collection("stub")>
Public Class RegistryTests

    <Fact>
    Public Sub CedenteIsStoredReadBackAndUpdated()
        Dim token As String = Nothing
        Dim ws As WebServiceALVOVIA.WebServiceALVOVIA = StubFixture.Login(token)
        ' The property fatturazzionePassiva is expected back under the element
        ' fatturazionePassiva, and the numbers capitaleSociale and codiceFirma come back as text.
        Dim cedente As New WebServiceALVOVIA.FatelCedente With {.denominazione = "Verdi Snc", .codiceFiscale = "01234567890",
            .email = "fatture@verdi.it", .fatturazzionePassiva = "S", .capitaleSociale = 10000, .codiceFirma = 7}
        Assert.Equal(0, ws.insCedente(token, "IT", "01234567890", cedente).code)

        Dim letto As XElement = XElement.Parse(ws.getCedente(token, "IT", "01234567890").response)
        Assert.Equal("Verdi Snc", letto.<denominazione>.Value)
        Assert.Equal("fatture@verdi.it", letto.<email>.Value)
        Assert.Equal("S", letto.<fatturazionePassiva>.Value)
        Assert.Equal("10000", letto.<capitaleSociale>.Value)
        Assert.Equal("7", letto.<codiceFirma>.Value)

        cedente.email = "pec@verdi.it"
        ' updCedente replaces the stored fields of an existing cedente, so getCedente then returns
        ' the new email.
        Assert.Equal(0, ws.updCedente(token, "IT", "01234567890", cedente).code)
        Assert.Equal("pec@verdi.it", XElement.Parse(ws.getCedente(token, "IT", "01234567890").response).<email>.Value)
    End Sub

    <Fact>
    Public Sub CedenteErrors()
        Dim token As String = Nothing
        Dim ws As WebServiceALVOVIA.WebServiceALVOVIA = StubFixture.Login(token)
        Dim cedente As New WebServiceALVOVIA.FatelCedente With {.denominazione = "Neri Srl"}
        Assert.Equal(0, ws.insCedente(token, "IT", "09999999999", cedente).code)
        ' Inserting the same country and code twice gives code 6; reading or updating a cedente
        ' never inserted gives 3.
        Assert.Equal(6, ws.insCedente(token, "IT", "09999999999", cedente).code)
        Assert.Equal(3, ws.getCedente(token, "IT", "08888888888").code)
        Assert.Equal(3, ws.updCedente(token, "IT", "08888888888", cedente).code)
    End Sub

    <Fact>
    Public Sub ConsumiOfAYearAddUp()
        Dim token As String = Nothing
        Dim ws As WebServiceALVOVIA.WebServiceALVOVIA = StubFixture.Login(token)
        Assert.Equal(0, ws.insConsumi(token, "IT", "05555555555", 2026, 120).code)
        Assert.Equal(0, ws.insConsumi(token, "IT", "05555555555", 2026, 30).code)
        Assert.Equal(0, ws.insConsumi(token, "IT", "05555555555", 2025, 5).code)
        Dim consumi As XElement = XElement.Parse(ws.getConsumi(token, "2026", "IT", "05555555555").response)
        ' Quantities of one supplier and year add up, 120 + 30 = 150, while the 5 for 2025 is kept
        ' apart.
        Assert.Equal("150", consumi.@qta)
        ' A year with no consumption gives qta 0, not an error; getConsumi takes the year first,
        ' while insConsumi takes it after the supplier.
        Assert.Equal("0", XElement.Parse(ws.getConsumi(token, "2024", "IT", "05555555555").response).@qta)
    End Sub
End Class
