' STAND-IN: this is not the real fatelwV2 service, which can't be had here. It is a small HTTP
' server that answers the SOAP calls WebServiceALVOVIA makes (rpc/literal, namespace
' urn:ws.fatelw.valnotia.it) from its own in-memory state: sessions, suppliers, consumption and
' documents. Users come from utenti.xml beside the program.
Imports System.Net
Imports System.Xml

''' <summary>
''' Answers SOAP calls on the path /services/fatelwV2. Servi hands each request to Rispondi, which
''' reads the first element inside the SOAP Body and looks its local name up in the operazioni table
''' filled by the constructor. Apart from getHub, connect and getUtente, a call whose token names no
''' open session gets code 2. The reply wraps the code, the message at that index in Messaggi, the
''' serialized response and the token, which is the request's token when the handler sets none. An
''' unknown name or namespace gets a SOAP Fault with status 500. Sessions, cedenti and consumi live
''' only in memory.
''' </summary>
Public Class FatelwServer

    Private Shared ReadOnly Ns As XNamespace = "urn:ws.fatelw.valnotia.it"
    Private Shared ReadOnly Soap As XNamespace = "http://schemas.xmlsoap.org/soap/envelope/"
    Private Shared ReadOnly Messaggi As String() = {"Operazione eseguita", "Credenziali non valide",
        "Token non valido o sessione chiusa", "Elemento non trovato", "Hash non corrispondente",
        "Stato del documento non ammesso", "Elemento gia' presente"}

    Private ReadOnly listener As New HttpListener
    Private ReadOnly baseUrl As String
    Private ReadOnly operazioni As New Dictionary(Of String, Func(Of Richiesta, Risposta))
    Private ReadOnly utenti As XElement
    Private ReadOnly sessioni As New Dictionary(Of String, XElement)
    Private ReadOnly cedenti As New Dictionary(Of String, XElement)
    Private ReadOnly consumi As New Dictionary(Of String, Integer)

    Public Shared Sub Main(ByVal args As String())
        Dim server As New FatelwServer(If(args.Length > 0, args(0), "http://127.0.0.1:8765/"))
        server.Start()
        Console.WriteLine("FatelwStub in ascolto su " & server.baseUrl)
        Threading.Thread.Sleep(Threading.Timeout.Infinite)
    End Sub

    Public Sub New(ByVal baseUrl As String)
        Me.baseUrl = baseUrl
        utenti = XElement.Load(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "utenti.xml"))
        operazioni("getHub") = AddressOf GetHub
        operazioni("connect") = AddressOf Connetti
        operazioni("disconnect") = AddressOf Disconnetti
        operazioni("getUtente") = AddressOf GetUtente
        operazioni("getAziMaster") = AddressOf GetAziMaster
        operazioni("insCedente") = Function(r) SalvaCedente(r, False)
        operazioni("updCedente") = Function(r) SalvaCedente(r, True)
        operazioni("getCedente") = AddressOf GetCedente
        operazioni("insConsumi") = AddressOf InsConsumi
        operazioni("getConsumi") = AddressOf GetConsumi
        RegistraDocumenti()
    End Sub

    Public Sub Start()
        listener.Prefixes.Add(baseUrl)
        listener.Start()
        Dim ciclo As New Threading.Thread(AddressOf Servi)
        ciclo.IsBackground = True
        ciclo.Start()
    End Sub

    Public Sub [Stop]()
        listener.Close()
    End Sub

    ''' <summary>
    ''' One request at a time, so the state needs no locks.
    ''' </summary>
    Private Sub Servi()
        While listener.IsListening
            Dim ctx As HttpListenerContext
            Try
                ctx = listener.GetContext()
            Catch ex As Exception When TypeOf ex Is HttpListenerException OrElse TypeOf ex Is ObjectDisposedException
                Return
            End Try
            Try
                Rispondi(ctx)
            Catch ex As Exception
                Console.Error.WriteLine(ex)
                ctx.Response.Abort()
            End Try
        End While
    End Sub

    Private Sub Rispondi(ByVal ctx As HttpListenerContext)
        If ctx.Request.Url.AbsolutePath <> "/services/fatelwV2" Then
            ctx.Response.StatusCode = 404
            ctx.Response.Close()
            Return
        End If
        Dim op As XElement = XDocument.Load(ctx.Request.InputStream).Root.Element(Soap + "Body").Elements().First()
        Dim nome As String = op.Name.LocalName
        Dim corpo As XElement
        If op.Name.Namespace = Ns AndAlso operazioni.ContainsKey(nome) Then
            Dim r As New Richiesta(op)
            Dim ris As Risposta
            If nome <> "getHub" AndAlso nome <> "connect" AndAlso nome <> "getUtente" AndAlso Not sessioni.ContainsKey(If(r.Str("token"), "")) Then
                ris = New Risposta(2)
            Else
                ris = operazioni(nome)(r)
            End If
            ris.Token = If(ris.Token, r.Str("token"))
            corpo = New XElement(Ns + (nome & "Response"), New XElement(nome & "Return",
                New XElement("code", ris.Code), New XElement("message", Messaggi(ris.Code)),
                If(ris.Response Is Nothing, Nothing, New XElement("response", ris.Response.ToString(SaveOptions.DisableFormatting))),
                If(ris.Token Is Nothing, Nothing, New XElement("token", ris.Token))))
        Else
            ctx.Response.StatusCode = 500
            corpo = New XElement(Soap + "Fault", New XElement("faultcode", "soap:Client"),
                New XElement("faultstring", "Operazione non servita: " & nome))
        End If
        Dim envelope As New XElement(Soap + "Envelope", New XAttribute(XNamespace.Xmlns + "soap", Soap), New XElement(Soap + "Body", corpo))
        Dim testo As Byte() = New Text.UTF8Encoding(False).GetBytes("<?xml version=""1.0"" encoding=""utf-8""?>" & envelope.ToString(SaveOptions.DisableFormatting))
        ctx.Response.ContentType = "text/xml; charset=utf-8"
        ctx.Response.ContentLength64 = testo.Length
        ctx.Response.OutputStream.Write(testo, 0, testo.Length)
        ctx.Response.Close()
    End Sub

    Private Function Utente(ByVal userName As String, ByVal password As String) As XElement
        Return utenti.Elements("utente").FirstOrDefault(Function(u) u.@userName = userName AndAlso u.@password = password)
    End Function

    Private Function GetHub(ByVal r As Richiesta) As Risposta
        If Utente(r.Str("userName"), r.Str("password")) Is Nothing Then Return New Risposta(1)
        Return New Risposta(0, <hub><url><%= baseUrl.TrimEnd("/"c) %></url></hub>)
    End Function

    Private Function Connetti(ByVal r As Richiesta) As Risposta
        Dim u As XElement = Utente(r.Str("userName"), r.Str("password"))
        If u Is Nothing OrElse u.@codiceAzienda <> r.Str("codiceAzienda") Then Return New Risposta(1)
        Dim token As String = Guid.NewGuid().ToString()
        sessioni(token) = u
        Return New Risposta(0, Nothing, token)
    End Function

    Private Function Disconnetti(ByVal r As Richiesta) As Risposta
        sessioni.Remove(r.Str("token"))
        Return New Risposta(0)
    End Function

    Private Function GetUtente(ByVal r As Richiesta) As Risposta
        Dim u As XElement = Utente(r.Str("userName"), r.Str("password"))
        If u Is Nothing Then Return New Risposta(1)
        Return New Risposta(0, <utente userName=<%= u.@userName %> nome=<%= u.@nome %> codiceAzienda=<%= u.@codiceAzienda %>/>)
    End Function

    Private Function GetAziMaster(ByVal r As Richiesta) As Risposta
        Dim u As XElement = sessioni(r.Str("token"))
        Return New Risposta(0, <azienda codiceAzienda=<%= u.@codiceAzienda %> denominazione=<%= u.@denominazione %>/>)
    End Function

    Private Function SalvaCedente(ByVal r As Richiesta, ByVal aggiorna As Boolean) As Risposta
        Dim chiave As String = r.Str("idPaese") & r.Str("idCodice")
        If cedenti.ContainsKey(chiave) <> aggiorna Then Return New Risposta(If(aggiorna, 3, 6))
        cedenti(chiave) = New XElement("cedente", From campo In r.Elemento("cedente").Elements()
                                                  Where campo.Value <> ""
                                                  Select New XElement(campo.Name.LocalName, campo.Value))
        Return New Risposta(0)
    End Function

    Private Function GetCedente(ByVal r As Richiesta) As Risposta
        Dim cedente As XElement = Nothing
        If Not cedenti.TryGetValue(r.Str("idPaese") & r.Str("idCodice"), cedente) Then Return New Risposta(3)
        Return New Risposta(0, cedente)
    End Function

    Private Function InsConsumi(ByVal r As Richiesta) As Risposta
        Dim chiave As String = r.Str("idPaese") & r.Str("idCodice") & "|" & r.Str("anno")
        consumi(chiave) = If(consumi.ContainsKey(chiave), consumi(chiave), 0) + CInt(r.Str("qta"))
        Return New Risposta(0)
    End Function

    Private Function GetConsumi(ByVal r As Richiesta) As Risposta
        Dim qta As Integer = 0
        consumi.TryGetValue(r.Str("idPaese") & r.Str("idCodice") & "|" & r.Str("year"), qta)
        Return New Risposta(0, <consumi anno=<%= r.Str("year") %> qta=<%= qta %>/>)
    End Function

    ''' <summary>
    ''' The parameters of one call: the unqualified children of the operation element.
    ''' </summary>
    Private Class Richiesta
        Private ReadOnly op As XElement

        Public Sub New(ByVal op As XElement)
            Me.op = op
        End Sub

        Public Function Elemento(ByVal nome As String) As XElement
            Return op.Elements().FirstOrDefault(Function(e) e.Name.LocalName = nome)
        End Function

        ''' <summary>
        ''' An absent or empty element is Nothing.
        ''' </summary>
        Public Function Str(ByVal nome As String) As String
            Dim e As XElement = Elemento(nome)
            Return If(e Is Nothing OrElse e.Value = "", Nothing, e.Value)
        End Function

        Public Function Bytes(ByVal nome As String) As Byte()
            Dim s As String = Str(nome)
            Return If(s Is Nothing, Nothing, Convert.FromBase64String(s))
        End Function

        Public Function Bool(ByVal nome As String) As Boolean
            Return Str(nome) = "true"
        End Function

        Public Function Ids(ByVal nome As String) As String()
            Dim e As XElement = Elemento(nome)
            Return If(e Is Nothing, New String() {}, e.Elements().Select(Function(i) i.Value).ToArray())
        End Function
    End Class

    ''' <summary>
    ''' code, response and token of a reply; the message follows from the code.
    ''' </summary>
    Private Class Risposta
        Public Code As Integer
        Public Response As XElement
        Public Token As String

        Public Sub New(ByVal code As Integer, Optional ByVal response As XElement = Nothing, Optional ByVal token As String = Nothing)
            Me.Code = code
            Me.Response = response
            Me.Token = token
        End Sub
    End Class
End Class
