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
End Class

<CollectionDefinition("stub")>
Public Class StubCollection
    Implements ICollectionFixture(Of StubFixture)
End Class
