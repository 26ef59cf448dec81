' STAND-IN (part of FatelwServer): the documents of the four channels, plain (""), DF, LI and FP,
' kept in memory with one id sequence. Each operation is written once, with the channel as a value.

Partial Public Class FatelwServer

    Private Class Documento
        Public Id As String
        Public Canale As String
        Public FileName As String
        Public Contenuto As Byte()
        Public Descrittore As Byte()
        Public Data As Date
        Public Stato As String
        Public Errore As String
        Public SignService As String
        Public Metadati As New Dictionary(Of String, String)
        Public Notifiche As New List(Of KeyValuePair(Of String, Byte()))
        Public ScaricatoDa As New HashSet(Of String)
    End Class

    Private ReadOnly documenti As New List(Of Documento)
    Private ReadOnly caricamenti As New Dictionary(Of String, IO.MemoryStream)
    Private ultimoId As Integer

    Private Sub RegistraDocumenti()
        For Each c As String In {"", "DF", "LI", "FP"}
            Dim canale As String = c
            operazioni("sendDocument" & c) = Function(r) Carica(r, canale)
            operazioni("sendDocuments" & c) = Function(r) Carica(r, canale)
            operazioni("getState" & c) = Function(r) Elenca(r, canale, False)
            operazioni("getDocuments" & c) = Function(r) Elenca(r, canale, True)
            operazioni("getDocumentFile" & c) = Function(r) Scarica(r, canale, False, False)
            operazioni("getDocumentFiles" & c) = Function(r) Scarica(r, canale, True, False)
            operazioni("getNotificationFile" & c) = Function(r) Notifica(r, canale)
        Next
        For Each c As String In {"", "DF", "LI"}
            Dim canale As String = c
            operazioni("valDocument" & c) = Function(r) Cambia(r, canale, AddressOf Valida)
            operazioni("signDocument" & c) = Function(r) Cambia(r, canale, Function(d) Firma(d, r.Str("signService")))
            operazioni("confDocument" & c) = Function(r) Cambia(r, canale, AddressOf Conferma)
            operazioni("signAndConfirmDocument" & c) = Function(r) Cambia(r, canale, Function(d) FirmaEConferma(d, r.Str("signService")))
            operazioni("delDocument" & c) = Function(r) Cancella(r, canale)
        Next
        For Each c As String In {"DF", "LI"}
            operazioni("chkDocument" & c) = AddressOf Controlla
        Next
        For Each c As String In {"", "FP"}
            Dim canale As String = c
            operazioni("getDocumentFilesAttach" & c) = Function(r) Scarica(r, canale, True, True)
        Next
        operazioni("signDocumentService") = operazioni("signDocument")
        operazioni("signAndConfirmDocumentService") = operazioni("signAndConfirmDocument")
        operazioni("setCompleted") = Function(r) Cambia(r, "", Function(d) Passa(d, Nothing, "COMPLETATO"))
        operazioni("getEsitoImport") = AddressOf EsitoImport
        operazioni("getDocumentsList") = Function(r) Lista(r, "")
        operazioni("getDocumentsListFP") = Function(r) Lista(r, "FP")
        operazioni("getDocumentsListFPCD") = Function(r) Lista(r, "FP")
        operazioni("getFatturaFile") = AddressOf FatturaFile
        operazioni("genNotifyFP") = Function(r) Cambia(r, "FP", Function(d) NotificaEsito(d, r))
    End Sub

    Private Shared Function Hash256(ByVal dati As Byte()) As Byte()
        Using sha As Security.Cryptography.SHA256 = Security.Cryptography.SHA256.Create()
            Return sha.ComputeHash(dati)
        End Using
    End Function

    Private Shared Function HashUguale(ByVal dati As Byte(), ByVal hash As Byte()) As Boolean
        Return hash IsNot Nothing AndAlso Hash256(dati).SequenceEqual(hash)
    End Function

    ''' <summary>
    ''' Nothing when the bytes are well-formed XML, else the parser's message.
    ''' </summary>
    Private Shared Function ErroreXml(ByVal dati As Byte()) As String
        Try
            XDocument.Load(New IO.MemoryStream(dati))
            Return Nothing
        Catch ex As Exception
            Return ex.Message
        End Try
    End Function

    ''' <summary>
    ''' Chunks with the same token and fileName add up until isLast; then the whole content is
    ''' checked against hashFile, directly or as base64 text whose decoding has that hash.
    ''' </summary>
    Private Function Carica(ByVal r As Richiesta, ByVal canale As String) As Risposta
        Dim chiave As String = r.Str("token") & "|" & canale & "|" & r.Str("fileName")
        Dim parziale As IO.MemoryStream = Nothing
        If Not caricamenti.TryGetValue(chiave, parziale) Then
            parziale = New IO.MemoryStream
            caricamenti(chiave) = parziale
        End If
        Dim blocco As Byte() = r.Bytes("file")
        If blocco IsNot Nothing Then parziale.Write(blocco, 0, blocco.Length)
        If Not r.Bool("isLast") Then Return New Risposta(0, <caricamento fileName=<%= r.Str("fileName") %> byte=<%= parziale.Length %>/>)
        caricamenti.Remove(chiave)

        Dim contenuto As Byte() = parziale.ToArray()
        Dim hash As Byte() = r.Bytes("hashFile")
        If Not HashUguale(contenuto, hash) Then
            Try
                contenuto = Convert.FromBase64String(Text.Encoding.ASCII.GetString(contenuto))
            Catch ex As FormatException
                Return New Risposta(4)
            End Try
            If Not HashUguale(contenuto, hash) Then Return New Risposta(4)
        End If
        Dim descrittore As Byte() = r.Bytes("descriptor")
        If descrittore IsNot Nothing AndAlso Not HashUguale(descrittore, r.Bytes("hashDescriptor")) Then Return New Risposta(4)

        ultimoId += 1
        Dim d As New Documento With {.Id = ultimoId.ToString(), .Canale = canale, .FileName = r.Str("fileName"),
            .Contenuto = contenuto, .Descrittore = descrittore, .Data = Date.Today,
            .Stato = If(canale = "FP", If(r.Str("stato"), "RICEVUTO"), "CARICATO")}
        If ErroreXml(contenuto) Is Nothing Then
            Dim fattura As XDocument = XDocument.Load(New IO.MemoryStream(contenuto))
            Dim cedente As XElement = Primo(fattura, "CedentePrestatore")
            Metadato(d, "idPaese", Primo(cedente, "IdPaese"))
            Metadato(d, "idCodice", Primo(cedente, "IdCodice"))
            Metadato(d, "codiceFiscale", Primo(cedente, "CodiceFiscale"))
            Metadato(d, "idCessionario", Primo(Primo(fattura, "CessionarioCommittente"), "IdCodice"))
            Metadato(d, "codiceDestinatario", Primo(fattura, "CodiceDestinatario"))
        End If
        documenti.Add(d)
        Return New Risposta(0, Descrivi(d, False))
    End Function

    Private Shared Function Primo(ByVal dove As XContainer, ByVal nome As String) As XElement
        Return dove?.Descendants().FirstOrDefault(Function(e) e.Name.LocalName = nome)
    End Function

    Private Shared Sub Metadato(ByVal d As Documento, ByVal nome As String, ByVal e As XElement)
        If e IsNot Nothing Then d.Metadati(nome) = e.Value
    End Sub

    Private Function Trova(ByVal id As String, ByVal canale As String) As Documento
        Return documenti.FirstOrDefault(Function(d) d.Id = id AndAlso d.Canale = canale)
    End Function

    Private Shared Function Descrivi(ByVal d As Documento, ByVal completo As Boolean) As XElement
        Dim e As XElement = <documento id=<%= d.Id %> fileName=<%= d.FileName %> stato=<%= d.Stato %> errore=<%= d.Errore %>/>
        If completo Then
            e.Add(New XAttribute("data", d.Data.ToString("yyyy-MM-dd")))
            e.Add(d.Metadati.Select(Function(m) New XAttribute(m.Key, m.Value)))
        End If
        Return e
    End Function

    ''' <summary>
    ''' Applies a step to each id: 0 done, else the error code (5 state, 3 not this one's). The
    ''' first error gives the reply's code; the states of all ids are listed.
    ''' </summary>
    Private Function Cambia(ByVal r As Richiesta, ByVal canale As String, ByVal passo As Func(Of Documento, Integer)) As Risposta
        Dim ris As New Risposta(0, <stati/>)
        For Each id As String In r.Ids("id")
            Dim d As Documento = Trova(id, canale)
            Dim esito As Integer = If(d Is Nothing, 3, passo(d))
            If esito <> 0 AndAlso ris.Code = 0 Then ris.Code = esito
            ris.Response.Add(If(d Is Nothing OrElse esito = 3, <documento id=<%= id %> stato="NON_TROVATO"/>, Descrivi(d, False)))
        Next
        Return ris
    End Function

    Private Shared Function Passa(ByVal d As Documento, ByVal da As String, ByVal a As String) As Integer
        If da IsNot Nothing AndAlso d.Stato <> da Then Return 5
        d.Stato = a
        Return 0
    End Function

    Private Shared Function Valida(ByVal d As Documento) As Integer
        d.Errore = ErroreXml(d.Contenuto)
        d.Stato = If(d.Errore Is Nothing, "VALIDATO", "SCARTATO")
        Return 0
    End Function

    Private Shared Function Firma(ByVal d As Documento, ByVal signService As String) As Integer
        d.SignService = signService
        Return Passa(d, "VALIDATO", "FIRMATO")
    End Function

    Private Shared Function Conferma(ByVal d As Documento) As Integer
        If Passa(d, "FIRMATO", "CONFERMATO") <> 0 Then Return 5
        Dim ricevuta As XElement = <RicevutaConsegna><IdentificativoSdI><%= d.Id %></IdentificativoSdI><NomeFile><%= d.FileName %></NomeFile>
                                       <DataOraConsegna><%= Date.Now.ToString("s") %></DataOraConsegna></RicevutaConsegna>
        d.Notifiche.Add(New KeyValuePair(Of String, Byte())(NomeNotifica(d, "RC"), Text.Encoding.UTF8.GetBytes(ricevuta.ToString())))
        Return 0
    End Function

    Private Shared Function FirmaEConferma(ByVal d As Documento, ByVal signService As String) As Integer
        Dim esito As Integer = Firma(d, signService)
        Return If(esito <> 0, esito, Conferma(d))
    End Function

    Private Shared Function NotificaEsito(ByVal d As Documento, ByVal r As Richiesta) As Integer
        If Not d.Metadati.ContainsKey("idCessionario") OrElse d.Metadati("idCessionario") <> r.Str("idCessionario") Then Return 3
        Dim esito As XElement = <NotificaEsitoCommittente><IdentificativoSdI><%= d.Id %></IdentificativoSdI><NomeFile><%= d.FileName %></NomeFile>
                                    <Esito><%= r.Str("tipoNotifica") %></Esito><Descrizione><%= r.Str("motivo") %></Descrizione></NotificaEsitoCommittente>
        d.Notifiche.Add(New KeyValuePair(Of String, Byte())(NomeNotifica(d, "EC"), Text.Encoding.UTF8.GetBytes(esito.ToString())))
        d.Stato = "NOTIFICATO"
        Return 0
    End Function

    Private Shared Function NomeNotifica(ByVal d As Documento, ByVal tipo As String) As String
        Return IO.Path.GetFileNameWithoutExtension(d.FileName) & "_" & tipo & "_001.xml"
    End Function

    Private Function Cancella(ByVal r As Richiesta, ByVal canale As String) As Risposta
        Dim d As Documento = Trova(r.Str("id"), canale)
        If d Is Nothing Then Return New Risposta(3)
        If d.Stato = "CONFERMATO" OrElse d.Stato = "COMPLETATO" Then Return New Risposta(5)
        documenti.Remove(d)
        Return New Risposta(0, <documento id=<%= d.Id %> stato="CANCELLATO"/>)
    End Function

    Private Function Controlla(ByVal r As Richiesta) As Risposta
        Dim file As Byte() = If(r.Bytes("file"), New Byte() {})
        Dim errore As String = ErroreXml(file)
        Return New Risposta(0, <esito fileName=<%= r.Str("fileName") %> hash=<%= If(HashUguale(file, r.Bytes("hashFile")), "OK", "KO") %>
                                   xml=<%= If(errore Is Nothing, "OK", "KO") %> errore=<%= errore %>/>)
    End Function

    Private Function Elenca(ByVal r As Richiesta, ByVal canale As String, ByVal completo As Boolean) As Risposta
        Dim stati As XElement = <stati/>
        For Each id As String In r.Ids("id")
            Dim d As Documento = Trova(id, canale)
            stati.Add(If(d Is Nothing, <documento id=<%= id %> stato="NON_TROVATO"/>, Descrivi(d, completo)))
        Next
        Return New Risposta(0, stati)
    End Function

    Private Function EsitoImport(ByVal r As Richiesta) As Risposta
        Dim d As Documento = documenti.LastOrDefault(Function(x) x.Canale = "" AndAlso x.FileName = r.Str("fileName"))
        Return If(d Is Nothing, New Risposta(3), New Risposta(0, Descrivi(d, False)))
    End Function

    ''' <summary>
    ''' The documents of a channel uploaded within the dates (inclusive, empty = open) that match
    ''' every filter given; allDocuments false leaves out those already downloaded.
    ''' </summary>
    Private Function Lista(ByVal r As Richiesta, ByVal canale As String) As Risposta
        Dim filtri As String() = {"idPaese", "idCodice", "codiceFiscale", "idCessionario", "codiceDestinatario"}
        Dim elenco As XElement = <documenti/>
        For Each d As Documento In documenti.Where(Function(x) x.Canale = canale)
            Dim data As String = d.Data.ToString("yyyy-MM-dd")
            If r.Str("dateFrom") IsNot Nothing AndAlso String.CompareOrdinal(data, r.Str("dateFrom")) < 0 Then Continue For
            If r.Str("dateTo") IsNot Nothing AndAlso String.CompareOrdinal(data, r.Str("dateTo")) > 0 Then Continue For
            If r.Str("stato") IsNot Nothing AndAlso d.Stato <> r.Str("stato") Then Continue For
            If r.Str("allDocuments") = "false" AndAlso d.ScaricatoDa.Count > 0 Then Continue For
            If filtri.Any(Function(f) r.Str(f) IsNot Nothing AndAlso (Not d.Metadati.ContainsKey(f) OrElse d.Metadati(f) <> r.Str(f))) Then Continue For
            elenco.Add(Descrivi(d, True))
        Next
        Return New Risposta(0, elenco)
    End Function

    ''' <summary>
    ''' The document, then its notifications; unsignP7M takes a CMS-signed .p7m out of its envelope.
    ''' </summary>
    Private Function FileList(ByVal r As Richiesta, ByVal d As Documento) As List(Of KeyValuePair(Of String, Byte()))
        Dim nome As String = d.FileName
        Dim contenuto As Byte() = d.Contenuto
        If r.Bool("unsignP7M") AndAlso nome.EndsWith(".p7m", StringComparison.OrdinalIgnoreCase) Then
            Dim cms As New Security.Cryptography.Pkcs.SignedCms()
            cms.Decode(contenuto)
            contenuto = cms.ContentInfo.Content
            nome = nome.Substring(0, nome.Length - 4)
        End If
        Dim files As New List(Of KeyValuePair(Of String, Byte())) From {New KeyValuePair(Of String, Byte())(nome, contenuto)}
        files.AddRange(d.Notifiche)
        Return files
    End Function

    Private Shared Function FileXml(ByVal file As KeyValuePair(Of String, Byte())) As XElement
        Return <file name=<%= file.Key %>><%= Convert.ToBase64String(file.Value) %></file>
    End Function

    ''' <summary>
    ''' The document file, or all its files (with the descriptor, for allegato); a caller's
    ''' idUserExt marks the document downloaded.
    ''' </summary>
    Private Function Scarica(ByVal r As Richiesta, ByVal canale As String, ByVal tutti As Boolean, ByVal allegato As Boolean) As Risposta
        Dim d As Documento = Trova(r.Str("id"), canale)
        If d Is Nothing Then Return New Risposta(3)
        If r.Str("idUserExt") IsNot Nothing Then d.ScaricatoDa.Add(r.Str("idUserExt"))
        Dim files As List(Of KeyValuePair(Of String, Byte())) = FileList(r, d)
        If Not tutti Then Return New Risposta(0, FileXml(files(0)))
        If allegato AndAlso d.Descrittore IsNot Nothing Then files.Add(New KeyValuePair(Of String, Byte())("descrittore", d.Descrittore))
        Return New Risposta(0, New XElement("files", files.Select(AddressOf FileXml)))
    End Function

    Private Function FatturaFile(ByVal r As Richiesta) As Risposta
        Dim d As Documento = Trova(r.Str("id"), "FP")
        Dim posizione As Integer = CInt(r.Str("position"))
        If d Is Nothing Then Return New Risposta(3)
        Dim files As List(Of KeyValuePair(Of String, Byte())) = FileList(r, d)
        If posizione < 0 OrElse posizione >= files.Count Then Return New Risposta(3)
        Return New Risposta(0, FileXml(files(posizione)))
    End Function

    Private Function Notifica(ByVal r As Richiesta, ByVal canale As String) As Risposta
        Dim d As Documento = Trova(r.Str("id"), canale)
        If d Is Nothing Then Return New Risposta(3)
        Dim file As KeyValuePair(Of String, Byte()) = d.Notifiche.FirstOrDefault(Function(n) n.Key = r.Str("file"))
        Return If(file.Key Is Nothing, New Risposta(3), New Risposta(0, FileXml(file)))
    End Function
End Class
