Imports Xunit

''' <summary>
''' Joins the "stub" collection, so xUnit starts StubFixture's server once, at the library's
''' configured address, for all its classes.
''' </summary>
<Collection("stub")>
Public Class SessionTests

    <Fact>
    Public Sub ConnectGetsATokenFromTheHubEndpoint()
        ' Guid.TryParse with Nothing only checks that the token has Guid form and throws the
        ' parsed value away.
        Dim ris As WebServiceALVOVIA.FatelReturn = New WebServiceALVOVIA.WebServiceALVOVIA().Connect("mrossi", "rossi2026", "AZ001")
        Assert.Equal(0, ris.code)
        Assert.True(Guid.TryParse(ris.token, Nothing))
    End Sub

    <Fact>
    Public Sub WrongCredentialsGiveCodeOne()
        Dim ws As New WebServiceALVOVIA.WebServiceALVOVIA
        ' Code 1 covers a wrong password, in getUtente too, and the right user asking for AZ002, a
        ' company not their own.
        Dim connect As WebServiceALVOVIA.FatelReturn = ws.Connect("mrossi", "sbagliata", "AZ001")
        Assert.Equal(1, connect.code)
        Assert.Null(connect.token)
        Assert.Equal(1, ws.getUtente("mrossi", "sbagliata").code)
        Assert.Equal(1, ws.Connect("mrossi", "rossi2026", "AZ002").code)
    End Sub

    <Fact>
    Public Sub DisconnectClosesTheSession()
        Dim token As String = Nothing
        ' Login hands the token back through its ByRef parameter.
        Dim ws As WebServiceALVOVIA.WebServiceALVOVIA = StubFixture.Login(token)
        Assert.Equal(0, ws.Disconnect(token).code)
        ' A closed token then gets code 2, as an unknown one does.
        Assert.Equal(2, ws.getAziMaster(token).code)
    End Sub

    <Fact>
    Public Sub GetUtenteGivesNameAndCompany()
        Dim utente As XElement = XElement.Parse(New WebServiceALVOVIA.WebServiceALVOVIA().getUtente("lbianchi", "bianchi2026").response)
        Assert.Equal("Laura Bianchi", utente.@nome)
        Assert.Equal("AZ002", utente.@codiceAzienda)
        ' .@ gives Nothing for an absent attribute, so this checks the password isn't in the
        ' reply.
        Assert.Null(utente.@password)
    End Sub

    <Fact>
    Public Sub GetHubGivesTheUrl()
        Dim hub As XElement = XElement.Parse(New WebServiceALVOVIA.WebServiceALVOVIA().getHub("mrossi", "rossi2026").response)
        Assert.Equal("http://127.0.0.1:8765", hub.<url>.Value)
    End Sub

    <Fact>
    Public Sub GetAziMasterGivesTheSessionCompany()
        Dim token As String = Nothing
        ' Logging in as lbianchi shows getAziMaster follows the session's company.
        Dim ws As WebServiceALVOVIA.WebServiceALVOVIA = StubFixture.Login(token, "lbianchi")
        Dim azienda As XElement = XElement.Parse(ws.getAziMaster(token).response)
        Assert.Equal("AZ002", azienda.@codiceAzienda)
        Assert.Equal("Bianchi Servizi Spa", azienda.@denominazione)
        Assert.Equal(2, ws.getAziMaster("sconosciuto").code)
    End Sub
End Class
