Imports Xunit

Public Class ErrorDisplayTests

    <Fact>
    Public Sub CallThatThrowsInsideItsTryReturnsEmptyResult()
        Dim ws As New WebServiceALVOVIA.WebServiceALVOVIA
        Dim ris As WebServiceALVOVIA.FatelReturn = ws.getDocuments("token", "1")
        Assert.Equal(0, ris.code)
        Assert.Null(ris.message)
        Assert.Null(ris.response)
        Assert.Null(ris.token)
    End Sub
End Class
