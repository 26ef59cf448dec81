''' <summary>
''' Logs in to the service, uploads the file named on the command line, validates it, prints its
''' state and logs out.
''' </summary>
Module Program

    Sub Main(ByVal args As String())
        Dim ws As New WebServiceALVOVIA.WebServiceALVOVIA
        Dim ris As WebServiceALVOVIA.FatelReturn = Stampa("Connect", ws.Connect("mrossi", "rossi2026", "AZ001"))
        Dim token As String = ris.token
        ris = Stampa("sendDocument", ws.sendDocument(token, IO.Path.GetFileName(args(0)), args(0), ""))
        Dim id As String = XElement.Parse(ris.response).@id
        Stampa("valDocument", ws.valDocument(token, id))
        ris = Stampa("getState", ws.getState(token, id))
        Console.WriteLine("documento " & id & ": " & XElement.Parse(ris.response).<documento>.@stato)
        Stampa("Disconnect", ws.Disconnect(token))
    End Sub

    Private Function Stampa(ByVal passo As String, ByVal ris As WebServiceALVOVIA.FatelReturn) As WebServiceALVOVIA.FatelReturn
        Console.WriteLine(passo & ": code " & ris.code & ", message " & ris.message & ", response " & ris.response & ", token " & ris.token)
        Return ris
    End Function
End Module
