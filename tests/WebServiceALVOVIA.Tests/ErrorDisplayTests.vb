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

    <Fact>
    Public Sub FileOverTheLimitIsNotSent()
        Dim path As String = IO.Path.GetTempFileName()
        IO.File.WriteAllBytes(path, New Byte(20000000) {})
        Try
            Dim ris As WebServiceALVOVIA.FatelReturn = New WebServiceALVOVIA.WebServiceALVOVIA().sendDocument("token", "big.xml", path, "")
            Assert.Equal(0, ris.code)
            Assert.Null(ris.token)
        Finally
            IO.File.Delete(path)
        End Try
    End Sub
End Class
