' Wraps the WSValnotia1.fatelwV2Service web service proxy in a COM-visible class. Each public
' function passes its arguments to the proxy operation of the same name and turns the proxy's
' fatelwV2Return into a FatelReturn through ResponseCast. One proxy instance is shared by all
' calls and holds the endpoint URL and a cookie container, and only Connect moves that URL to the
' one read from the getHub response. Most calls catch exceptions, show the message through Msg and
' return the default fields of an empty result. The chunked send functions instead read a local
' file, hash it and send it whole or in 1,000,000-byte pieces, chaining the token returned by each
' piece into the next call.
Imports System.Security
Imports System.Security.Cryptography
Imports System.Net
Imports System.Xml
Imports System.Windows.Forms

''' <summary>
''' The ComClass attribute exposes the public members to COM clients under the three GUIDs declared
''' below, so the public signatures here form the interface that registered callers bind to.
''' </summary>
<ComClass(WebServiceALVOVIA.ClassId, WebServiceALVOVIA.InterfaceId, WebServiceALVOVIA.EventsId)> _
Public Class WebServiceALVOVIA

    ''' <summary>
    ''' These GUIDs identify the COM class, its interface and its events interface; COM clients
    ''' registered against them depend on their exact values.
    ''' </summary>
    Public Const ClassId As String = "ba8dac36-237c-45dc-a81b-78e5ed02a1eb"
    Public Const InterfaceId As String = "6b189eca-a79d-40f3-9334-e6823a415871"
    Public Const EventsId As String = "c994767a-d83f-4654-98bb-c5613b01c936"

    ''' <summary>
    ''' The single proxy instance is shared by every call on this object, so its Url and
    ''' CookieContainer persist between calls: whatever Connect sets is the endpoint used by all
    ''' later methods.
    ''' </summary>
    Private service As New WSValnotia1.fatelwV2Service
    ''' <summary>
    ''' Runs once per instance and prepares the transport before any web service call is made.
    ''' </summary>
    Public Sub New()
        ' ServicePointManager is process-wide, so this forces TLS 1.2 for every HTTP connection in
        ' the hosting process, not only for this proxy.
        System.Net.ServicePointManager.SecurityProtocol = Net.SecurityProtocolType.Tls12
        ' A fresh CookieContainer lets cookies set by one response go out with the next request on
        ' this instance; without it each call would travel without cookies.
        service.CookieContainer = New CookieContainer()
    End Sub

    ''' <summary>
    ''' Resolves the endpoint with getProperEndPoint, then calls connect on it; the returned
    ''' FatelReturn carries the token that the other functions take as their first argument.
    ''' </summary>
    Public Function Connect(ByVal userName As String, ByVal password As String, ByVal codiceAzienda As String) As FatelReturn
        ' The endpoint is resolved by calling getHub with the same credentials, so Connect makes
        ' two service calls; on any failure there the settings URL with "?wsdl" is used instead.
        service.Url = getProperEndPoint(userName, password)
        Dim ris As New WSValnotia1.fatelwV2Return
        ' If connect throws, ris keeps the empty object built above, and the caller receives its
        ' default code, message, token and response.
        Try
            ris = service.connect(userName, password, codiceAzienda)
        Catch ex As Exception
            ' Msg opens a non-modal window and returns at once, so the function goes on to return
            ' the empty result without waiting for the user.
            Msg(ex.Message, "Errore Accesso Digital Hub")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Ends the session for the given token on the shared proxy; failures are shown through Msg and
    ''' an empty result is returned.
    ''' </summary>
    Public Function Disconnect(ByVal token As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.disconnect(token)
        Catch ex As Exception
            Msg(ex.Message, "Errore Disconnessione")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Unlike its neighbours this function has no Try, so any exception from the service call
    ''' reaches the caller instead of a Msg window.
    ''' </summary>
    Public Function getCedente(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String) As FatelReturn
        ' Writes the endpoint the shared proxy currently points at to the console before the call.
        Console.WriteLine(service.Url)
        Dim ris As New WSValnotia1.fatelwV2Return
        ris = service.getCedente(token, idPaese, idCodice)
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Converts the caller's FatelCedente into the proxy's fatelwV2Cedente field by field before
    ''' sending it with the country and code identifiers.
    ''' </summary>
    Public Function insCedente(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal cedente As FatelCedente) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ' The conversion runs inside the Try, so an exception raised while copying fields is
            ' also reported through Msg.
            ris = service.insCedente(token, idPaese, idCodice, fatelwV2CedenteCast(cedente))
        Catch ex As Exception
            Msg(ex.Message, "Errore inserimento Cedente")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Same flow as insCedente but calls updCedente; the whole record built by fatelwV2CedenteCast
    ''' is sent, so every copied field takes part in the update.
    ''' </summary>
    Public Function updCedente(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal cedente As FatelCedente) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.updCedente(token, idPaese, idCodice, fatelwV2CedenteCast(cedente))
        Catch ex As Exception
            Msg(ex.Message, "Errore Update Cedente")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Takes only the session token and forwards it; errors produce a Msg titled for the master
    ''' company and an empty result.
    ''' </summary>
    Public Function getAziMaster(ByVal token As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.getAziMaster(token)
        Catch ex As Exception
            Msg(ex.Message, "Errore Azienda Master")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Uses the credentials directly rather than a token, and does not change service.Url, so it
    ''' goes to whatever endpoint the proxy holds at the time of the call.
    ''' </summary>
    Public Function getUtente(ByVal userName As String, ByVal password As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.getUtente(userName, password)
        Catch ex As Exception
            Msg(ex.Message, "Errore Login")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Same service call that getProperEndPoint makes internally, but here the raw response is
    ''' returned to the caller instead of being parsed for a URL.
    ''' </summary>
    Public Function getHub(ByVal userName As String, ByVal password As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.getHub(userName, password)
        Catch ex As Exception
            Msg(ex.Message, "Errore Hub")
        End Try
        Return ResponseCast(ris)
    End Function
    ''' <summary>
    ''' The year is forwarded as a String exactly as given; no parsing or range check happens on
    ''' this side.
    ''' </summary>
    Public Function getConsumi(ByVal token As String, ByVal year As String, ByVal idPaese As String, ByVal idCodice As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.getConsumi(token, year, idPaese, idCodice)
        Catch ex As Exception
            Msg(ex.Message, "Errore Ottenimento Consumi")
        End Try
        Return ResponseCast(ris)
    End Function
    ''' <summary>
    ''' Year and quantity are Integers here, unlike getConsumi, and are passed through unchanged.
    ''' </summary>
    Public Function insConsumi(ByVal token As String, ByVal idPaese As String, ByVal idCodice As String, ByVal anno As Integer, ByVal qta As Integer) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.insConsumi(token, idPaese, idCodice, anno, qta)
        Catch ex As Exception
            Msg(ex.Message, "Errore Inserimento consumi cedente")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' The file is read whole into memory, hashed, and sent either in one call or in 1,000,000-byte
    ''' chunks; the descriptor string is converted to bytes and hashed. There is no Try, so read and
    ''' service errors reach the caller.
    ''' </summary>
    Public Function sendDocument(ByVal token As String, ByVal fileName As String, ByVal filePath As String, ByVal descriptorS As String) As FatelReturn
        ' Files larger than 20,000,000 bytes are never sent; the function then returns an empty
        ' result without calling the service.
        Dim LimitFileSize As Integer = 20000000
        ' Chunk size in bytes; a file of at most this size goes in a single call marked as last.
        Dim FileChunkSize As Integer = 1000000

        Dim ris As New WSValnotia1.fatelwV2Return

        Dim conv As New Converter

        ' The whole file is loaded before the size test, so even a file over the limit is fully
        ' read.
        Dim file As Byte() = conv.readFileByteArray(filePath)
        Dim fileSize As Integer = file.Length
        ' The hash covers the whole file and is sent unchanged with every chunk, not recomputed
        ' per chunk.
        Dim hash As Byte() = conv.SHA256ByteArray(filePath)

        Dim descriptor As Byte() = conv.StringToByteArray(descriptorS)
        ' The descriptor hash is computed from the original string with SHA256BtB, not from the
        ' byte array produced on the line above.
        Dim descriptorHash As Byte() = conv.SHA256BtB(descriptorS)
        ' The size test uses the byte count returned by readFileByteArray.
        If fileSize <= LimitFileSize Then
            If file.Length <= FileChunkSize Then
                ' A file of 1,000,000 bytes or fewer, including an empty one, goes in one call
                ' with the last flag True.
                ris = service.sendDocument(token, fileName, file, hash, descriptor, descriptorHash, True)
            Else
                ' Integer division gives the number of full chunks, and the loop below adds one
                ' more pass for the tail. For 2,500,000 bytes chunks is 2: passes 0 and 1 send
                ' full chunks, pass 2 sends the last 500,000 bytes.
                Dim chunks As Integer = fileSize \ FileChunkSize

                ' The upper bound is inclusive, so the loop runs chunks + 1 times and pass number
                ' chunks is always the final, flagged call.
                For i As Integer = 0 To chunks

                    Dim element As Integer = 0

                    Dim start As Integer = FileChunkSize * i

                    ' On the final pass last_elements is fileSize minus the bytes already sent;
                    ' for 2,500,000 bytes at pass 2 that is 500,000. When fileSize is an exact
                    ' multiple, for example 2,000,000, it is 0, last_file is a zero-length array
                    ' and an empty final chunk is sent with True.
                    If i = chunks Then
                        'Prendo gli ultimi n byte del file
                        Dim last_elements As Integer = fileSize - i * FileChunkSize

                        'prendo gli ultimi byte
                        Dim last_file(last_elements - 1) As Byte

                        ' Copies bytes start through start + last_elements - 1 into positions 0
                        ' onward of last_file; for the 2,500,000-byte case that is indexes
                        ' 2,000,000 to 2,499,999.
                        For j As Integer = start To (last_elements + start - 1)
                            last_file(element) = file(j)
                            element += 1
                        Next

                        element = 0

                        ' Only this call carries True, so the service is told the transfer is
                        ' complete after the tail bytes arrive.
                        ris = service.sendDocument(token, fileName, last_file, hash, descriptor, descriptorHash, True)

                        ' The token from each chunk's response becomes the token of the next call;
                        ' ris after the loop is the final chunk's response.
                        token = ris.token
                    Else
                        ' Full chunks always hold exactly FileChunkSize bytes.
                        Dim temp_file(FileChunkSize - 1) As Byte

                        ' For pass i this copies indexes i × 1,000,000 through (i + 1) × 1,000,000
                        ' - 1, so pass 1 covers 1,000,000 to 1,999,999.
                        For j As Integer = start To ((i + 1) * FileChunkSize - 1)
                            temp_file(element) = file(j)
                            element += 1
                        Next

                        ' Intermediate chunks carry False and the same whole-file hash and
                        ' descriptor as the final one.
                        ris = service.sendDocument(token, fileName, temp_file, hash, descriptor, descriptorHash, False)

                        token = ris.token
                    End If
                Next
            End If
        Else
            ' Reached only for files over 20,000,000 bytes: ris is still the empty object, so the
            ' caller gets default fields and nothing was sent.
            Return ResponseCast(ris)
        End If

        ' Returns the single call's response or, for chunked files, the response to the final
        ' chunk.
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Same chunking as sendDocument, but the descriptor comes from a file at descriptorPath and is
    ''' hashed from that file; intermediate chunks omit the hash and descriptor.
    ''' </summary>
    Public Function sendDocumentPath(ByVal token As String, ByVal fileName As String, ByVal filePath As String, ByVal descriptorPath As String) As FatelReturn
        ' Holds Nothing and is passed in place of the hash, descriptor and descriptor hash on
        ' intermediate chunks.
        Dim emptyArray As Byte() = Nothing

        Dim LimitFileSize As Integer = 20000000
        Dim FileChunkSize As Integer = 1000000

        Dim ris As New WSValnotia1.fatelwV2Return

        Dim conv As New Converter

        Dim file As Byte() = conv.readFileByteArray(filePath)
        Dim fileSize As Integer = file.Length
        Dim hash As Byte() = conv.SHA256ByteArray(filePath)

        ' The descriptor is read as raw file bytes rather than converted from a string.
        Dim descriptor As Byte() = conv.readFileByteArray(descriptorPath)
        Dim descriptorHash As Byte() = conv.SHA256ByteArray(descriptorPath)
        If fileSize <= LimitFileSize Then
            If file.Length <= FileChunkSize Then
                ' A file that fits in one chunk is sent with the hash, descriptor and descriptor
                ' hash all present.
                ris = service.sendDocument(token, fileName, file, hash, descriptor, descriptorHash, True)
            Else
                Dim chunks As Integer = fileSize \ FileChunkSize

                For i As Integer = 0 To chunks

                    Dim element As Integer = 0

                    Dim start As Integer = FileChunkSize * i

                    If i = chunks Then
                        'Prendo gli ultimi n byte del file
                        Dim last_elements As Integer = fileSize - i * FileChunkSize

                        'prendo gli ultimi byte
                        Dim last_file(last_elements - 1) As Byte

                        For j As Integer = start To (last_elements + start - 1)
                            last_file(element) = file(j)
                            element += 1
                        Next

                        element = 0

                        ' The final chunk is the only one in the chunked path that carries the
                        ' file hash, descriptor and descriptor hash.
                        ris = service.sendDocument(token, fileName, last_file, hash, descriptor, descriptorHash, True)

                        token = ris.token
                    Else
                        Dim temp_file(FileChunkSize - 1) As Byte

                        For j As Integer = start To ((i + 1) * FileChunkSize - 1)
                            temp_file(element) = file(j)
                            element += 1
                        Next

                        ' Intermediate chunks send only the token, name and data, with Nothing in
                        ' the three hash and descriptor slots and the last flag False.
                        ris = service.sendDocument(token, fileName, temp_file, emptyArray, emptyArray, emptyArray, False)

                        token = ris.token
                    End If
                Next
            End If
        Else
            Return ResponseCast(ris)
        End If

        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Same chunked flow as sendDocument, but the data comes from readFile64ByteArray and the hash
    ''' is computed over readFile64String, so both the sent bytes and their hash come from the
    ''' Converter's 64 read methods.
    ''' </summary>
    Public Function sendDocumentEncrypt(ByVal token As String, ByVal fileName As String, ByVal filePath As String, ByVal descriptorS As String) As FatelReturn
        Dim LimitFileSize As Integer = 20000000
        Dim FileChunkSize As Integer = 1000000

        Dim ris As New WSValnotia1.fatelwV2Return

        Dim conv As New Converter

        ' fileSize and the 20,000,000-byte limit apply to the bytes this method returns, not to
        ' the file on disk.
        Dim file As Byte() = conv.readFile64ByteArray(filePath)
        Dim fileSize As Integer = file.Length
        ' The hash is taken with SHA256BtB over the string form, unlike sendDocument which hashes
        ' the file on disk.
        Dim hash As Byte() = conv.SHA256BtB(conv.readFile64String(filePath))

        Dim descriptor As Byte() = conv.StringToByteArray(descriptorS)
        Dim descriptorHash As Byte() = conv.SHA256BtB(descriptorS)
        If fileSize <= LimitFileSize Then
            If file.Length <= FileChunkSize Then
                ris = service.sendDocument(token, fileName, file, hash, descriptor, descriptorHash, True)
            Else
                Dim chunks As Integer = fileSize \ FileChunkSize

                For i As Integer = 0 To chunks

                    Dim element As Integer = 0

                    Dim start As Integer = FileChunkSize * i

                    If i = chunks Then
                        'Prendo gli ultimi n byte del file
                        Dim last_elements As Integer = fileSize - i * FileChunkSize

                        'prendo gli ultimi byte
                        Dim last_file(last_elements - 1) As Byte

                        For j As Integer = start To (last_elements + start - 1)
                            last_file(element) = file(j)
                            element += 1
                        Next

                        element = 0

                        ris = service.sendDocument(token, fileName, last_file, hash, descriptor, descriptorHash, True)

                        token = ris.token
                    Else
                        Dim temp_file(FileChunkSize - 1) As Byte

                        For j As Integer = start To ((i + 1) * FileChunkSize - 1)
                            temp_file(element) = file(j)
                            element += 1
                        Next

                        ris = service.sendDocument(token, fileName, temp_file, hash, descriptor, descriptorHash, False)

                        token = ris.token
                    End If
                Next
            End If
        Else
            Return ResponseCast(ris)
        End If

        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Sends a file with no descriptor, using the sendDocuments operation and the same
    ''' 1,000,000-byte chunking; the whole-file hash goes with every chunk.
    ''' </summary>
    Public Function sendDocuments(ByVal token As String, ByVal fileName As String, ByVal filePath As String, ByVal isLast As Boolean) As FatelReturn
        Dim LimitFileSize As Integer = 20000000
        Dim FileChunkSize As Integer = 1000000

        Dim ris As New WSValnotia1.fatelwV2Return

        Dim conv As New Converter

        Dim file As Byte() = conv.readFileByteArray(filePath)
        Dim fileSize As Integer = file.Length
        Dim hash As Byte() = conv.SHA256ByteArray(filePath)
        If fileSize <= LimitFileSize Then
            If file.Length <= FileChunkSize Then
                ' Single call for files up to 1,000,000 bytes, marked as last.
                ris = service.sendDocuments(token, fileName, file, hash, True)
            Else
                Dim chunks As Integer = fileSize \ FileChunkSize

                For i As Integer = 0 To chunks

                    Dim element As Integer = 0

                    Dim start As Integer = FileChunkSize * i

                    If i = chunks Then
                        'Prendo gli ultimi n byte del file
                        Dim last_elements As Integer = fileSize - i * FileChunkSize

                        'prendo gli ultimi byte
                        Dim last_file(last_elements - 1) As Byte

                        For j As Integer = start To (last_elements + start - 1)
                            last_file(element) = file(j)
                            element += 1
                        Next

                        element = 0

                        ris = service.sendDocuments(token, fileName, last_file, hash, True)

                        token = ris.token
                    Else
                        Dim temp_file(FileChunkSize - 1) As Byte

                        For j As Integer = start To ((i + 1) * FileChunkSize - 1)
                            temp_file(element) = file(j)
                            element += 1
                        Next

                        ' Intermediate chunks still carry the whole-file hash here, unlike
                        ' sendDocumentPath.
                        ris = service.sendDocuments(token, fileName, temp_file, hash, False)

                        token = ris.token
                    End If
                Next
            End If
        Else
            Return ResponseCast(ris)
        End If

        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' The id argument is an Object so COM callers can pass one value or an array;
    ''' Converter.ObjectToStringArray turns it into the String array the service expects.
    ''' </summary>
    Public Function getState(ByVal token As String, ByVal id As Object) As FatelReturn
        Dim converterFunc As Converter = New Converter
        ' The conversion runs outside the Try, so an exception from it reaches the caller without
        ' a Msg window.
        Dim ids() As String = converterFunc.ObjectToStringArray(id)


        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.getState(token, ids)
        Catch ex As Exception
            Msg(ex.Message, "Errore Ottenimento Stato")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Converts the ids like getState, then asks the service to mark those documents completed; a
    ''' service failure shows a Msg titled "Errore Stato".
    ''' </summary>
    Public Function setCompleted(ByVal token As String, ByVal id As Object) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Dim converterFunc As Converter = New Converter
        Dim ids() As String = converterFunc.ObjectToStringArray(id)
        Try
            ris = service.setCompleted(token, ids)
        Catch ex As Exception
            Msg(ex.Message, "Errore Stato")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Takes a single String id and forwards it unchanged.
    ''' </summary>
    Public Function delDocument(ByVal token As String, ByVal id As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.delDocument(token, id)
        Catch ex As Exception
            Msg(ex.Message, "Errore Cancellazione documento")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Unlike getState, the Object id is passed straight to the proxy without ObjectToStringArray.
    ''' </summary>
    Public Function getDocuments(ByVal token As String, ByVal id As Object) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return

        Try
            ris = service.getDocuments(token, id)
        Catch ex As Exception
            Msg(ex.Message, "Errore Accesso Documenti")
        End Try

        Return ResponseCast(ris)
    End Function
    ''' <summary>
    ''' Dates and filters are forwarded as Strings untouched; any format checking is left to the
    ''' service.
    ''' </summary>
    Public Function getDocumentsList(ByVal token As String, ByVal dateFrom As String, ByVal dateTo As String, ByVal idPaese As String, ByVal idCodice As String, ByVal codiceFiscale As String, ByVal Stato As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.getDocumentsList(token, dateFrom, dateTo, idPaese, idCodice, codiceFiscale, Stato)
        Catch ex As Exception
            Msg(ex.Message, "Errore Accesso lista documenti")
        End Try
        Return ResponseCast(ris)
    End Function
    ''' <summary>
    ''' Fetches one document's file by String id; the content comes back in the response field of
    ''' the result.
    ''' </summary>
    Public Function getDocumentFile(ByVal token As String, ByVal id As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.getDocumentFile(token, id)
        Catch ex As Exception
            Msg(ex.Message, "Errore Accesso File")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Requests a named notification file belonging to the document id.
    ''' </summary>
    Public Function getNotificationFile(ByVal token As String, ByVal id As String, ByVal fileName As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.getNotificationFile(token, id, fileName)
        Catch ex As Exception
            Msg(ex.Message, "Errore Notifica File")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Same shape as getDocumentFile but calls getDocumentFiles.
    ''' </summary>
    Public Function getDocumentFiles(ByVal token As String, ByVal id As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.getDocumentFiles(token, id)
        Catch ex As Exception
            Msg(ex.Message, "Errore Accesso ai files")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Same shape again, calling getDocumentFilesAttach.
    ''' </summary>
    Public Function getDocumentFilesAttach(ByVal token As String, ByVal id As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.getDocumentFilesAttach(token, id)
        Catch ex As Exception
            Msg(ex.Message, "Errore Allegato File")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Converts the Object id to a String array and asks the service to validate those documents.
    ''' </summary>
    Public Function valDocument(ByVal token As String, ByVal id As Object) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Dim converterFunc As Converter = New Converter
        Dim ids() As String = converterFunc.ObjectToStringArray(id)
        Try
            ris = service.valDocument(token, ids)
        Catch ex As Exception
            Msg(ex.Message, "Errore validazione documento")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Converts the ids and calls signDocument without naming a signing service.
    ''' </summary>
    Public Function signDocument(ByVal token As String, ByVal id As Object) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Dim converterFunc As Converter = New Converter
        Dim identificativi() As String = converterFunc.ObjectToStringArray(id)
        Try
            ris = service.signDocument(token, identificativi)
        Catch ex As Exception
            Msg(ex.Message, "Errore Firma Documento")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Like signDocument but passes signService through to signDocumentService.
    ''' </summary>
    Public Function signDocumentService(ByVal token As String, ByVal id As Object, ByVal signService As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Dim converterFunc As Converter = New Converter
        Dim identificativi() As String = converterFunc.ObjectToStringArray(id)
        Try
            ris = service.signDocumentService(token, identificativi, signService)
        Catch ex As Exception
            Msg(ex.Message, "Errore Firma Documento Terzi")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Overload taking an Object id: converts it and calls signAndConfirmDocument.
    ''' </summary>
    Public Function signAndConfirmDocument(ByVal token As String, ByVal id As Object) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Dim converterFunc As Converter = New Converter
        Dim identificativi() As String = converterFunc.ObjectToStringArray(id)
        Try
            ris = service.signAndConfirmDocument(token, identificativi)
        Catch ex As Exception
            Msg(ex.Message, "Errore Firma e Conferma Documento")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Overload taking a String array and a signing service: the array goes straight to
    ''' signAndConfirmDocumentService with no conversion.
    ''' </summary>
    Public Function signAndConfirmDocument(ByVal token As String, ByVal id() As String, signService As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.signAndConfirmDocumentService(token, id, signService)
        Catch ex As Exception
            ' This overload reports errors in a Msg window with an empty title.
            Msg(ex.Message, "")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Converts the ids and calls confDocument.
    ''' </summary>
    Public Function confDocument(ByVal token As String, ByVal id As Object) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Dim converterFunc As Converter = New Converter
        Dim identificativi() As String = converterFunc.ObjectToStringArray(id)
        Try
            ris = service.confDocument(token, identificativi)
        Catch ex As Exception
            Msg(ex.Message, "Errore Conferma Documento")
        End Try
        Return ResponseCast(ris)
    End Function


    ''' <summary>
    ''' Asks for the import outcome of the named file and returns it unchanged.
    ''' </summary>
    Public Function getEsitoImport(ByVal token As String, ByVal fileName As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.getEsitoImport(token, fileName)
        Catch ex As Exception
            Msg(ex.Message, "Errore Esito importazione")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Same flow and chunking as sendDocument, sent through the sendDocumentDF operation with the
    ''' whole-file hash and descriptor on every chunk.
    ''' </summary>
    Public Function sendDocumentDF(ByVal token As String, ByVal fileName As String, ByVal filePath As String, ByVal descriptorS As String) As FatelReturn
        Dim LimitFileSize As Integer = 20000000
        Dim FileChunkSize As Integer = 1000000

        Dim ris As New WSValnotia1.fatelwV2Return

        Dim conv As New Converter

        Dim file As Byte() = conv.readFileByteArray(filePath)
        Dim fileSize As Integer = file.Length
        Dim hash As Byte() = conv.SHA256ByteArray(filePath)

        Dim descriptor As Byte() = conv.StringToByteArray(descriptorS)
        Dim descriptorHash As Byte() = conv.SHA256BtB(descriptorS)
        If fileSize <= LimitFileSize Then
            If file.Length <= FileChunkSize Then
                ' A file of at most 1,000,000 bytes goes in a single sendDocumentDF call marked
                ' last.
                ris = service.sendDocumentDF(token, fileName, file, hash, descriptor, descriptorHash, True)
            Else
                Dim chunks As Integer = fileSize \ FileChunkSize

                For i As Integer = 0 To chunks

                    Dim element As Integer = 0

                    Dim start As Integer = FileChunkSize * i

                    If i = chunks Then
                        'Prendo gli ultimi n byte del file
                        Dim last_elements As Integer = fileSize - i * FileChunkSize

                        'prendo gli ultimi byte
                        Dim last_file(last_elements - 1) As Byte

                        For j As Integer = start To (last_elements + start - 1)
                            last_file(element) = file(j)
                            element += 1
                        Next

                        element = 0

                        ris = service.sendDocumentDF(token, fileName, last_file, hash, descriptor, descriptorHash, True)

                        token = ris.token
                    Else
                        Dim temp_file(FileChunkSize - 1) As Byte

                        For j As Integer = start To ((i + 1) * FileChunkSize - 1)
                            temp_file(element) = file(j)
                            element += 1
                        Next

                        ' Intermediate DF chunks carry False plus the same hash and descriptor as
                        ' the final call.
                        ris = service.sendDocumentDF(token, fileName, temp_file, hash, descriptor, descriptorHash, False)

                        token = ris.token
                    End If
                Next
            End If
        Else
            Return ResponseCast(ris)
        End If

        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' DF counterpart of sendDocumentPath: descriptor read from a file, and intermediate chunks
    ''' send Nothing for the hash and descriptor fields.
    ''' </summary>
    Public Function sendDocumentPathDF(ByVal token As String, ByVal fileName As String, ByVal filePath As String, ByVal descriptorPath As String) As FatelReturn
        Dim emptyArray As Byte() = Nothing
        Dim LimitFileSize As Integer = 20000000
        Dim FileChunkSize As Integer = 1000000

        Dim ris As New WSValnotia1.fatelwV2Return

        Dim conv As New Converter

        Dim file As Byte() = conv.readFileByteArray(filePath)
        Dim fileSize As Integer = file.Length
        Dim hash As Byte() = conv.SHA256ByteArray(filePath)

        Dim descriptor As Byte() = conv.readFileByteArray(descriptorPath)
        ' The descriptor hash is computed from the descriptor file on disk.
        Dim descriptorHash As Byte() = conv.SHA256ByteArray(descriptorPath)
        If fileSize <= LimitFileSize Then
            If file.Length <= FileChunkSize Then
                ris = service.sendDocumentDF(token, fileName, file, hash, descriptor, descriptorHash, True)
            Else
                Dim chunks As Integer = fileSize \ FileChunkSize

                For i As Integer = 0 To chunks

                    Dim element As Integer = 0

                    Dim start As Integer = FileChunkSize * i

                    If i = chunks Then
                        'Prendo gli ultimi n byte del file
                        Dim last_elements As Integer = fileSize - i * FileChunkSize

                        'prendo gli ultimi byte
                        Dim last_file(last_elements - 1) As Byte

                        For j As Integer = start To (last_elements + start - 1)
                            last_file(element) = file(j)
                            element += 1
                        Next

                        element = 0

                        ris = service.sendDocumentDF(token, fileName, last_file, hash, descriptor, descriptorHash, True)

                        token = ris.token
                    Else
                        Dim temp_file(FileChunkSize - 1) As Byte

                        For j As Integer = start To ((i + 1) * FileChunkSize - 1)
                            temp_file(element) = file(j)
                            element += 1
                        Next

                        ' Only the final chunk of this path supplies hash and descriptor data.
                        ris = service.sendDocumentDF(token, fileName, temp_file, emptyArray, emptyArray, emptyArray, False)

                        token = ris.token
                    End If
                Next
            End If
        Else
            Return ResponseCast(ris)
        End If

        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Sends the bytes from readFile64ByteArray through sendDocumentDF, but its hash comes from
    ''' SHA256ByteArray over the file on disk, not over the string form as in sendDocumentEncrypt.
    ''' </summary>
    Public Function sendDocumentDFEncrypt(ByVal token As String, ByVal fileName As String, ByVal filePath As String, ByVal descriptorS As String) As FatelReturn
        Dim LimitFileSize As Integer = 20000000
        Dim FileChunkSize As Integer = 1000000

        Dim ris As New WSValnotia1.fatelwV2Return

        Dim conv As New Converter

        ' Size limit and chunk boundaries apply to the array returned here.
        Dim file As Byte() = conv.readFile64ByteArray(filePath)
        Dim fileSize As Integer = file.Length
        ' This hash is taken from the file at filePath, so it describes the disk contents rather
        ' than the bytes actually sent.
        Dim hash As Byte() = conv.SHA256ByteArray(filePath)

        Dim descriptor As Byte() = conv.StringToByteArray(descriptorS)
        Dim descriptorHash As Byte() = conv.SHA256BtB(descriptorS)
        If fileSize <= LimitFileSize Then
            If file.Length <= FileChunkSize Then
                ris = service.sendDocumentDF(token, fileName, file, hash, descriptor, descriptorHash, True)
            Else
                Dim chunks As Integer = fileSize \ FileChunkSize

                For i As Integer = 0 To chunks

                    Dim element As Integer = 0

                    Dim start As Integer = FileChunkSize * i

                    If i = chunks Then
                        'Prendo gli ultimi n byte del file
                        Dim last_elements As Integer = fileSize - i * FileChunkSize

                        'prendo gli ultimi byte
                        Dim last_file(last_elements - 1) As Byte

                        For j As Integer = start To (last_elements + start - 1)
                            last_file(element) = file(j)
                            element += 1
                        Next

                        element = 0

                        ris = service.sendDocumentDF(token, fileName, last_file, hash, descriptor, descriptorHash, True)

                        token = ris.token
                    Else
                        Dim temp_file(FileChunkSize - 1) As Byte

                        For j As Integer = start To ((i + 1) * FileChunkSize - 1)
                            temp_file(element) = file(j)
                            element += 1
                        Next

                        ris = service.sendDocumentDF(token, fileName, temp_file, hash, descriptor, descriptorHash, False)

                        token = ris.token
                    End If
                Next
            End If
        Else
            Return ResponseCast(ris)
        End If

        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' DF version of sendDocuments: no descriptor, the whole-file hash on every chunk, token
    ''' chained between chunks.
    ''' </summary>
    Public Function sendDocumentsDF(ByVal token As String, ByVal fileName As String, ByVal filePath As String, ByVal isLast As Boolean) As FatelReturn
        Dim LimitFileSize As Integer = 20000000
        Dim FileChunkSize As Integer = 1000000

        Dim ris As New WSValnotia1.fatelwV2Return

        Dim conv As New Converter

        Dim file As Byte() = conv.readFileByteArray(filePath)
        Dim fileSize As Integer = file.Length
        Dim hash As Byte() = conv.SHA256ByteArray(filePath)
        If fileSize <= LimitFileSize Then
            If file.Length <= FileChunkSize Then
                ' Single-call path for files of at most 1,000,000 bytes.
                ris = service.sendDocumentsDF(token, fileName, file, hash, True)
            Else
                Dim chunks As Integer = fileSize \ FileChunkSize

                For i As Integer = 0 To chunks

                    Dim element As Integer = 0

                    Dim start As Integer = FileChunkSize * i

                    If i = chunks Then
                        'Prendo gli ultimi n byte del file
                        Dim last_elements As Integer = fileSize - i * FileChunkSize

                        'prendo gli ultimi byte
                        Dim last_file(last_elements - 1) As Byte

                        For j As Integer = start To (last_elements + start - 1)
                            last_file(element) = file(j)
                            element += 1
                        Next

                        element = 0

                        ris = service.sendDocumentsDF(token, fileName, last_file, hash, True)

                        token = ris.token
                    Else
                        Dim temp_file(FileChunkSize - 1) As Byte

                        For j As Integer = start To ((i + 1) * FileChunkSize - 1)
                            temp_file(element) = file(j)
                            element += 1
                        Next

                        ris = service.sendDocumentsDF(token, fileName, temp_file, hash, False)

                        token = ris.token
                    End If
                Next
            End If
        Else
            Return ResponseCast(ris)
        End If

        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Converts the Object id and queries state through getStateDF.
    ''' </summary>
    Public Function getStateDF(ByVal token As String, ByVal id As Object) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Dim converterFunc As Converter = New Converter
        Dim ids() As String = converterFunc.ObjectToStringArray(id)
        Try
            ris = service.getStateDF(token, ids)
        Catch ex As Exception
            Msg(ex.Message, "Errore Stato DF")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Deletes one DF document by String id.
    ''' </summary>
    Public Function delDocumentDF(ByVal token As String, ByVal id As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.delDocumentDF(token, id)
        Catch ex As Exception
            Msg(ex.Message, "Errore eliminazione documento DF")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Unlike getDocuments, the DF version converts the Object id to a String array first.
    ''' </summary>
    Public Function getDocumentsDF(ByVal token As String, ByVal id As Object) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Dim converterFunc As Converter = New Converter
        Dim ids() As String = converterFunc.ObjectToStringArray(id)
        Try
            ris = service.getDocumentsDF(token, ids)
        Catch ex As Exception
            Msg(ex.Message, "Errore Accesso Documenti DF")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Fetches one DF document file by id.
    ''' </summary>
    Public Function getDocumentFileDF(ByVal token As String, ByVal id As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.getDocumentFileDF(token, id)
        Catch ex As Exception
            Msg(ex.Message, "Errore Acceso File DF")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Requests a named notification file of a DF document.
    ''' </summary>
    Public Function getNotificationFileDF(ByVal token As String, ByVal id As String, ByVal fileName As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.getNotificationFileDF(token, id, fileName)
        Catch ex As Exception
            Msg(ex.Message, "Errore Notifica DF")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Fetches the files of a DF document by id.
    ''' </summary>
    Public Function getDocumentFilesDF(ByVal token As String, ByVal id As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.getDocumentFilesDF(token, id)
        Catch ex As Exception
            Msg(ex.Message, "Errore File documento DF")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Converts the ids and validates them through valDocumentDF.
    ''' </summary>
    Public Function valDocumentDF(ByVal token As String, ByVal id As Object) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Dim converterFunc As Converter = New Converter
        Dim ids() As String = converterFunc.ObjectToStringArray(id)
        Try
            ris = service.valDocumentDF(token, ids)
        Catch ex As Exception
            Msg(ex.Message, "Errore Validazione Documento DF")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Sends the whole file and its hash in one chkDocumentDF call with no chunking or size limit;
    ''' the file is read and hashed outside the Try, so read errors reach the caller.
    ''' </summary>
    Public Function chkDocumentDF(ByVal token As String, ByVal fileName As String, ByVal filePath As String) As FatelReturn

        Dim conv As New Converter
        Dim ris As New WSValnotia1.fatelwV2Return

        Dim file As Byte() = conv.readFileByteArray(filePath)
        Dim hash As Byte() = conv.SHA256ByteArray(filePath)
        Try
            ' Only the service call is guarded; its failure produces a Msg and an empty result.
            ris = service.chkDocumentDF(token, fileName, file, hash)
        Catch ex As Exception
            Msg(ex.Message, "Errore controllo Documento DF")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Converts the ids and signs them through signDocumentDF with the named signing service.
    ''' </summary>
    Public Function signDocumentDF(ByVal token As String, ByVal id As Object, ByVal signService As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Dim converterFunc As Converter = New Converter
        Dim ids() As String = converterFunc.ObjectToStringArray(id)
        Try
            ris = service.signDocumentDF(token, ids, signService)
        Catch ex As Exception
            Msg(ex.Message, "Errore firma documento DF")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Converts the ids and calls signAndConfirmDocumentDF with the signing service.
    ''' </summary>
    Public Function signAndConfirmDocumentDF(ByVal token As String, ByVal id As Object, ByVal signService As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Dim converterFunc As Converter = New Converter
        Dim ids() As String = converterFunc.ObjectToStringArray(id)
        Try
            ris = service.signAndConfirmDocumentDF(token, ids, signService)
        Catch ex As Exception
            Msg(ex.Message, "Errore Firma e conferma Documento DF")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Converts the ids and confirms them through confDocumentDF.
    ''' </summary>
    Public Function confDocumentDF(ByVal token As String, ByVal id As Object) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Dim converterFunc As Converter = New Converter
        Dim ids() As String = converterFunc.ObjectToStringArray(id)
        Try
            ris = service.confDocumentDF(token, ids)
        Catch ex As Exception
            Msg(ex.Message, "Errore conferma documento")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Same flow and chunking as sendDocument, through the sendDocumentLI operation.
    ''' </summary>
    Public Function sendDocumentLI(ByVal token As String, ByVal fileName As String, ByVal filePath As String, ByVal descriptorS As String) As FatelReturn
        Dim LimitFileSize As Integer = 20000000
        Dim FileChunkSize As Integer = 1000000

        Dim ris As New WSValnotia1.fatelwV2Return

        Dim conv As New Converter

        Dim file As Byte() = conv.readFileByteArray(filePath)
        Dim fileSize As Integer = file.Length
        Dim hash As Byte() = conv.SHA256ByteArray(filePath)

        Dim descriptor As Byte() = conv.StringToByteArray(descriptorS)
        Dim descriptorHash As Byte() = conv.SHA256BtB(descriptorS)
        If fileSize <= LimitFileSize Then
            If file.Length <= FileChunkSize Then
                ' Single sendDocumentLI call for a file of at most 1,000,000 bytes.
                ris = service.sendDocumentLI(token, fileName, file, hash, descriptor, descriptorHash, True)
            Else
                Dim chunks As Integer = fileSize \ FileChunkSize

                For i As Integer = 0 To chunks

                    Dim element As Integer = 0

                    Dim start As Integer = FileChunkSize * i

                    If i = chunks Then
                        'Prendo gli ultimi n byte del file
                        Dim last_elements As Integer = fileSize - i * FileChunkSize

                        'prendo gli ultimi byte
                        Dim last_file(last_elements - 1) As Byte

                        For j As Integer = start To (last_elements + start - 1)
                            last_file(element) = file(j)
                            element += 1
                        Next

                        element = 0

                        ris = service.sendDocumentLI(token, fileName, last_file, hash, descriptor, descriptorHash, True)

                        token = ris.token
                    Else
                        Dim temp_file(FileChunkSize - 1) As Byte

                        For j As Integer = start To ((i + 1) * FileChunkSize - 1)
                            temp_file(element) = file(j)
                            element += 1
                        Next

                        ris = service.sendDocumentLI(token, fileName, temp_file, hash, descriptor, descriptorHash, False)

                        token = ris.token
                    End If
                Next
            End If
        Else
            Return ResponseCast(ris)
        End If

        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' LI counterpart of sendDocumentPath: the descriptor comes from a file and intermediate chunks
    ''' send Nothing in the hash and descriptor slots.
    ''' </summary>
    Public Function sendDocumentPathLI(ByVal token As String, ByVal fileName As String, ByVal filePath As String, ByVal descriptorPath As String) As FatelReturn
        Dim emptyArray As Byte() = Nothing
        Dim LimitFileSize As Integer = 20000000
        Dim FileChunkSize As Integer = 1000000

        Dim ris As New WSValnotia1.fatelwV2Return

        Dim conv As New Converter

        Dim file As Byte() = conv.readFileByteArray(filePath)
        Dim fileSize As Integer = file.Length
        Dim hash As Byte() = conv.SHA256ByteArray(filePath)

        Dim descriptor As Byte() = conv.readFileByteArray(descriptorPath)
        Dim descriptorHash As Byte() = conv.SHA256ByteArray(descriptorPath)
        If fileSize <= LimitFileSize Then
            If file.Length <= FileChunkSize Then
                ris = service.sendDocumentLI(token, fileName, file, hash, descriptor, descriptorHash, True)
            Else
                Dim chunks As Integer = fileSize \ FileChunkSize

                For i As Integer = 0 To chunks

                    Dim element As Integer = 0

                    Dim start As Integer = FileChunkSize * i

                    If i = chunks Then
                        'Prendo gli ultimi n byte del file
                        Dim last_elements As Integer = fileSize - i * FileChunkSize

                        'prendo gli ultimi byte
                        Dim last_file(last_elements - 1) As Byte

                        For j As Integer = start To (last_elements + start - 1)
                            last_file(element) = file(j)
                            element += 1
                        Next

                        element = 0

                        ris = service.sendDocumentLI(token, fileName, last_file, hash, descriptor, descriptorHash, True)

                        token = ris.token
                    Else
                        Dim temp_file(FileChunkSize - 1) As Byte

                        For j As Integer = start To ((i + 1) * FileChunkSize - 1)
                            temp_file(element) = file(j)
                            element += 1
                        Next

                        ' Intermediate LI chunks omit hash and descriptor; the final chunk
                        ' supplies them.
                        ris = service.sendDocumentLI(token, fileName, temp_file, emptyArray, emptyArray, emptyArray, False)

                        token = ris.token
                    End If
                Next
            End If
        Else
            Return ResponseCast(ris)
        End If

        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Sends the bytes from readFile64ByteArray through sendDocumentLI with a hash of the file on
    ''' disk, the same pairing as sendDocumentDFEncrypt.
    ''' </summary>
    Public Function sendDocumentLIEncrypt(ByVal token As String, ByVal fileName As String, ByVal filePath As String, ByVal descriptorS As String) As FatelReturn
        Dim LimitFileSize As Integer = 20000000
        Dim FileChunkSize As Integer = 1000000

        Dim ris As New WSValnotia1.fatelwV2Return

        Dim conv As New Converter

        Dim file As Byte() = conv.readFile64ByteArray(filePath)
        Dim fileSize As Integer = file.Length
        ' Hashes the file at filePath, not the array returned by readFile64ByteArray.
        Dim hash As Byte() = conv.SHA256ByteArray(filePath)

        Dim descriptor As Byte() = conv.StringToByteArray(descriptorS)
        Dim descriptorHash As Byte() = conv.SHA256BtB(descriptorS)
        If fileSize <= LimitFileSize Then
            If file.Length <= FileChunkSize Then
                ris = service.sendDocumentLI(token, fileName, file, hash, descriptor, descriptorHash, True)
            Else
                Dim chunks As Integer = fileSize \ FileChunkSize

                For i As Integer = 0 To chunks

                    Dim element As Integer = 0

                    Dim start As Integer = FileChunkSize * i

                    If i = chunks Then
                        'Prendo gli ultimi n byte del file
                        Dim last_elements As Integer = fileSize - i * FileChunkSize

                        'prendo gli ultimi byte
                        Dim last_file(last_elements - 1) As Byte

                        For j As Integer = start To (last_elements + start - 1)
                            last_file(element) = file(j)
                            element += 1
                        Next

                        element = 0

                        ris = service.sendDocumentLI(token, fileName, last_file, hash, descriptor, descriptorHash, True)

                        token = ris.token
                    Else
                        Dim temp_file(FileChunkSize - 1) As Byte

                        For j As Integer = start To ((i + 1) * FileChunkSize - 1)
                            temp_file(element) = file(j)
                            element += 1
                        Next

                        ris = service.sendDocumentLI(token, fileName, temp_file, hash, descriptor, descriptorHash, False)

                        token = ris.token
                    End If
                Next
            End If
        Else
            Return ResponseCast(ris)
        End If

        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' LI version of sendDocuments: no descriptor, whole-file hash on every chunk.
    ''' </summary>
    Public Function sendDocumentsLI(ByVal token As String, ByVal fileName As String, ByVal filePath As String, ByVal isLast As Boolean) As FatelReturn
        Dim LimitFileSize As Integer = 20000000
        Dim FileChunkSize As Integer = 1000000

        Dim ris As New WSValnotia1.fatelwV2Return

        Dim conv As New Converter

        Dim file As Byte() = conv.readFileByteArray(filePath)
        Dim fileSize As Integer = file.Length
        Dim hash As Byte() = conv.SHA256ByteArray(filePath)
        If fileSize <= LimitFileSize Then
            If file.Length <= FileChunkSize Then
                ' Single-call path marked last.
                ris = service.sendDocumentsLI(token, fileName, file, hash, True)
            Else
                Dim chunks As Integer = fileSize \ FileChunkSize

                For i As Integer = 0 To chunks

                    Dim element As Integer = 0

                    Dim start As Integer = FileChunkSize * i

                    If i = chunks Then
                        'Prendo gli ultimi n byte del file
                        Dim last_elements As Integer = fileSize - i * FileChunkSize

                        'prendo gli ultimi byte
                        Dim last_file(last_elements - 1) As Byte

                        For j As Integer = start To (last_elements + start - 1)
                            last_file(element) = file(j)
                            element += 1
                        Next

                        element = 0

                        ris = service.sendDocumentsLI(token, fileName, last_file, hash, True)

                        token = ris.token
                    Else
                        Dim temp_file(FileChunkSize - 1) As Byte

                        For j As Integer = start To ((i + 1) * FileChunkSize - 1)
                            temp_file(element) = file(j)
                            element += 1
                        Next

                        ris = service.sendDocumentsLI(token, fileName, temp_file, hash, False)

                        token = ris.token
                    End If
                Next
            End If
        Else
            Return ResponseCast(ris)
        End If

        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Converts the ids and queries state through getStateLI.
    ''' </summary>
    Public Function getStateLI(ByVal token As String, ByVal id As Object) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Dim converterFunc As Converter = New Converter
        Dim ids() As String = converterFunc.ObjectToStringArray(id)
        Try
            ris = service.getStateLI(token, ids)
        Catch ex As Exception
            Msg(ex.Message, "Errore Stato LI")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' The Object id is passed to delDocumentLI without conversion, unlike delDocumentDF which
    ''' takes a String.
    ''' </summary>
    Public Function delDocumentLI(ByVal token As String, ByVal id As Object) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.delDocumentLI(token, id)
        Catch ex As Exception
            Msg(ex.Message, "Errore eliminazione DF")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Converts the ids and fetches LI documents.
    ''' </summary>
    Public Function getDocumentsLI(ByVal token As String, ByVal id As Object) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Dim converterFunc As Converter = New Converter
        Dim ids() As String = converterFunc.ObjectToStringArray(id)
        Try
            ris = service.getDocumentsLI(token, ids)
        Catch ex As Exception
            Msg(ex.Message, "Errore Accesso documenti LI")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Fetches one LI document file by id.
    ''' </summary>
    Public Function getDocumentFileLI(ByVal token As String, ByVal id As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.getDocumentFileLI(token, id)
        Catch ex As Exception
            Msg(ex.Message, "Errore accesso file Documenti LI")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Requests a named notification file of an LI document.
    ''' </summary>
    Public Function getNotificationFileLI(ByVal token As String, ByVal id As String, ByVal fileName As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.getNotificationFileLI(token, id, fileName)
        Catch ex As Exception
            Msg(ex.Message, "Errore Notifica File LI")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Fetches the files of an LI document by id.
    ''' </summary>
    Public Function getDocumentFilesLI(ByVal token As String, ByVal id As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.getDocumentFilesLI(token, id)
        Catch ex As Exception
            Msg(ex.Message, "Errore Accesso File LI")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Converts the ids and validates them through valDocumentLI.
    ''' </summary>
    Public Function valDocumentLI(ByVal token As String, ByVal id As Object) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Dim converterFunc As Converter = New Converter
        Dim ids() As String = converterFunc.ObjectToStringArray(id)
        Try
            ris = service.valDocumentLI(token, ids)
        Catch ex As Exception
            Msg(ex.Message, "Errore Validazione LI")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Same single-call check as chkDocumentDF, through chkDocumentLI; reading and hashing happen
    ''' before the Try.
    ''' </summary>
    Public Function chkDocumentLI(ByVal token As String, ByVal fileName As String, ByVal filePath As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Dim conv As New Converter
        Dim file As Byte() = conv.readFileByteArray(filePath)
        Dim hash As Byte() = conv.SHA256ByteArray(filePath)
        Try
            ris = service.chkDocumentLI(token, fileName, file, hash)
        Catch ex As Exception
            Msg(ex.Message, "Errore controllo LI")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Converts the ids and signs them with the named signing service.
    ''' </summary>
    Public Function signDocumentLI(ByVal token As String, ByVal id As Object, ByVal signService As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Dim converterFunc As Converter = New Converter
        Dim ids() As String = converterFunc.ObjectToStringArray(id)
        Try
            ris = service.signDocumentLI(token, ids, signService)
        Catch ex As Exception
            Msg(ex.Message, "Errore Firma LI")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Converts the ids and calls signAndConfirmDocumentLI with the signing service.
    ''' </summary>
    Public Function signAndConfirmDocumentLI(ByVal token As String, ByVal id As Object, ByVal signService As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Dim converterFunc As Converter = New Converter
        Dim ids() As String = converterFunc.ObjectToStringArray(id)
        Try
            ris = service.signAndConfirmDocumentLI(token, ids, signService)
        Catch ex As Exception
            Msg(ex.Message, "Errore firma e conferma Li")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Converts the ids and confirms them through confDocumentLI.
    ''' </summary>
    Public Function confDocumentLI(ByVal token As String, ByVal id As Object) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Dim converterFunc As Converter = New Converter
        Dim ids() As String = converterFunc.ObjectToStringArray(id)
        Try
            ris = service.confDocumentLI(token, ids)
        Catch ex As Exception
            Msg(ex.Message, "Errore Conferma DocumentLI")
        End Try
        Return ResponseCast(ris)
    End Function


    ''' <summary>
    ''' Forwards the all-documents flag, date range and idCessionario unchanged to
    ''' getDocumentsListFP.
    ''' </summary>
    Public Function getDocumentsListFP(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFrom As String, ByVal dateTo As String, ByVal idCessionario As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.getDocumentsListFP(token, allDocuments, dateFrom, dateTo, idCessionario)
        Catch ex As Exception
            Msg(ex.Message, "Errore Accesso Lista Fatture FP")
        End Try

        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Same as getDocumentsListFP with an extra codiceDestinatario filter; its error title is the
    ''' same as getDocumentsListFP's.
    ''' </summary>
    Public Function getDocumentsListFPCD(ByVal token As String, ByVal allDocuments As Boolean, ByVal dateFrom As String, ByVal dateTo As String, ByVal idCessionario As String, ByVal codiceDestinatario As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.getDocumentsListFPCD(token, allDocuments, dateFrom, dateTo, idCessionario, codiceDestinatario)
        Catch ex As Exception
            Msg(ex.Message, "Errore Accesso Lista Fatture FP")
        End Try

        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Converts the ids and queries state through getStateFP.
    ''' </summary>
    Public Function getStateFP(ByVal token As String, ByVal id As Object) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Dim converterFunc As Converter = New Converter
        Dim ids() As String = converterFunc.ObjectToStringArray(id)

        Try
            ris = service.getStateFP(token, ids)
        Catch ex As Exception
            Msg(ex.Message, "Errore Accesso Stato FP")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Converts the ids and fetches FP documents.
    ''' </summary>
    Public Function getDocumentsFP(ByVal token As String, ByVal id As Object) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Dim converterFunc As Converter = New Converter
        Dim ids() As String = converterFunc.ObjectToStringArray(id)
        Try
            ris = service.getDocumentsFP(token, ids)
        Catch ex As Exception
            Msg(ex.Message, "Errore Accesso Documenti FP")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Passes idUserExt and the unsignP7M flag through to the service with the document id.
    ''' </summary>
    Public Function getDocumentFileFP(ByVal token As String, ByVal id As String, ByVal idUserExt As String, ByVal unsignP7M As Boolean) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.getDocumentFileFP(token, id, idUserExt, unsignP7M)
        Catch ex As Exception
            Msg(ex.Message, "Errore Accesso File FP")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Requests a named FP notification file, with idUserExt passed through.
    ''' </summary>
    Public Function getNotificationFileFP(ByVal token As String, ByVal id As String, ByVal fileName As String, ByVal idUserExt As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.getNotificationFileFP(token, id, fileName, idUserExt)
        Catch ex As Exception
            Msg(ex.Message, "Errore Notifica File FP")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' position is an Integer forwarded as given; no range check is done here.
    ''' </summary>
    Public Function getFatturaFile(ByVal token As String, ByVal id As String, ByVal position As Integer) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.getFatturaFile(token, id, position)
        Catch ex As Exception
            Msg(ex.Message, "Errore accesso fattura FP")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Same parameters as getDocumentFileFP but calls getDocumentFilesFP.
    ''' </summary>
    Public Function getDocumentFilesFP(ByVal token As String, ByVal id As String, ByVal idUserExt As String, ByVal usignP7m As Boolean) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.getDocumentFilesFP(token, id, idUserExt, usignP7m)
        Catch ex As Exception
            Msg(ex.Message, "Errore Accesso Files FP")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Same parameters again, calling getDocumentFilesAttachFP.
    ''' </summary>
    Public Function getDocumentFilesAttachFP(ByVal token As String, ByVal id As String, ByVal idUserExt As String, ByVal usignP7M As Boolean) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Try
            ris = service.getDocumentFilesAttachFP(token, id, idUserExt, usignP7M)
        Catch ex As Exception
            Msg(ex.Message, "Errore Allegato documento FP")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Converts the ids, then passes the notification type, reason and idCessionario unchanged to
    ''' genNotifyFP.
    ''' </summary>
    Public Function genNotifyFP(ByVal token As String, ByVal id As Object, ByVal tipoNotifica As String, ByVal motivo As String, ByVal idCessionario As String) As FatelReturn
        Dim ris As New WSValnotia1.fatelwV2Return
        Dim converterFunc As Converter = New Converter
        Dim ids() As String = converterFunc.ObjectToStringArray(id)
        Try
            ris = service.genNotifyFP(token, ids, tipoNotifica, motivo, idCessionario)
        Catch ex As Exception
            Msg(ex.Message, "Errore Generazione Notifica FP")
        End Try
        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Same chunking as sendDocument through sendDocumentFP, with Stato sent unchanged on every
    ''' call, including each chunk.
    ''' </summary>
    Public Function sendDocumentFP(ByVal token As String, ByVal fileName As String, ByVal filePath As String, ByVal descriptorS As String, ByVal Stato As String) As FatelReturn
        Dim LimitFileSize As Integer = 20000000
        Dim FileChunkSize As Integer = 1000000

        Dim ris As New WSValnotia1.fatelwV2Return

        Dim conv As New Converter

        Dim file As Byte() = conv.readFileByteArray(filePath)
        Dim fileSize As Integer = file.Length
        Dim hash As Byte() = conv.SHA256ByteArray(filePath)

        Dim descriptor As Byte() = conv.StringToByteArray(descriptorS)
        Dim descriptorHash As Byte() = conv.SHA256BtB(descriptorS)


        If fileSize <= LimitFileSize Then
            If file.Length <= FileChunkSize Then
                ' Single call for files of at most 1,000,000 bytes; Stato follows the last flag.
                ris = service.sendDocumentFP(token, fileName, file, hash, descriptor, descriptorHash, True, Stato)
            Else
                Dim chunks As Integer = fileSize \ FileChunkSize

                For i As Integer = 0 To chunks

                    Dim element As Integer = 0

                    Dim start As Integer = FileChunkSize * i

                    If i = chunks Then
                        'Prendo gli ultimi n byte del file
                        Dim last_elements As Integer = fileSize - i * FileChunkSize

                        'prendo gli ultimi byte
                        Dim last_file(last_elements - 1) As Byte

                        For j As Integer = start To (last_elements + start - 1)
                            last_file(element) = file(j)
                            element += 1
                        Next

                        element = 0

                        ris = service.sendDocumentFP(token, fileName, last_file, hash, descriptor, descriptorHash, True, Stato)

                        token = ris.token
                    Else
                        Dim temp_file(FileChunkSize - 1) As Byte

                        For j As Integer = start To ((i + 1) * FileChunkSize - 1)
                            temp_file(element) = file(j)
                            element += 1
                        Next

                        ' Intermediate FP chunks carry the whole-file hash, the descriptor and
                        ' Stato, with the last flag False.
                        ris = service.sendDocumentFP(token, fileName, temp_file, hash, descriptor, descriptorHash, False, Stato)

                        token = ris.token
                    End If
                Next
            End If
        Else
            Return ResponseCast(ris)
        End If

        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' FP counterpart of sendDocumentPath: descriptor from a file, with Nothing in the hash and
    ''' descriptor slots of intermediate chunks while Stato is still sent.
    ''' </summary>
    Public Function sendDocumentPathFP(ByVal token As String, ByVal fileName As String, ByVal filePath As String, ByVal descriptorPath As String, ByVal Stato As String) As FatelReturn
        Dim emptyArray As Byte() = Nothing
        Dim LimitFileSize As Integer = 20000000
        Dim FileChunkSize As Integer = 1000000

        Dim ris As New WSValnotia1.fatelwV2Return

        Dim conv As New Converter

        Dim file As Byte() = conv.readFileByteArray(filePath)
        Dim fileSize As Integer = file.Length
        Dim hash As Byte() = conv.SHA256ByteArray(filePath)

        Dim descriptor As Byte() = conv.readFileByteArray(descriptorPath)
        Dim descriptorHash As Byte() = conv.SHA256ByteArray(descriptorPath)

        If fileSize <= LimitFileSize Then
            If file.Length <= FileChunkSize Then
                ris = service.sendDocumentFP(token, fileName, file, hash, descriptor, descriptorHash, True, Stato)
            Else
                Dim chunks As Integer = fileSize \ FileChunkSize

                For i As Integer = 0 To chunks

                    Dim element As Integer = 0

                    Dim start As Integer = FileChunkSize * i

                    If i = chunks Then
                        'Prendo gli ultimi n byte del file
                        Dim last_elements As Integer = fileSize - i * FileChunkSize

                        'prendo gli ultimi byte
                        Dim last_file(last_elements - 1) As Byte

                        For j As Integer = start To (last_elements + start - 1)
                            last_file(element) = file(j)
                            element += 1
                        Next

                        element = 0

                        ris = service.sendDocumentFP(token, fileName, last_file, hash, descriptor, descriptorHash, True, Stato)

                        token = ris.token
                    Else
                        Dim temp_file(FileChunkSize - 1) As Byte

                        For j As Integer = start To ((i + 1) * FileChunkSize - 1)
                            temp_file(element) = file(j)
                            element += 1
                        Next

                        ' Only the final chunk of this path supplies the hash and descriptor;
                        ' Stato goes with every chunk.
                        ris = service.sendDocumentFP(token, fileName, temp_file, emptyArray, emptyArray, emptyArray, False, Stato)

                        token = ris.token
                    End If
                Next
            End If
        Else
            Return ResponseCast(ris)
        End If

        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Like sendDocumentEncrypt: sends the readFile64ByteArray bytes and hashes the
    ''' readFile64String form with SHA256BtB, through sendDocumentFP with Stato.
    ''' </summary>
    Public Function sendDocumentFPEncrypt(ByVal token As String, ByVal fileName As String, ByVal filePath As String, ByVal descriptorS As String, ByVal Stato As String) As FatelReturn
        Dim LimitFileSize As Integer = 20000000
        Dim FileChunkSize As Integer = 1000000

        Dim ris As New WSValnotia1.fatelwV2Return

        Dim conv As New Converter

        Dim file As Byte() = conv.readFile64ByteArray(filePath)
        Dim fileSize As Integer = file.Length
        ' The hash is built from the string form, matching sendDocumentEncrypt rather than the DF
        ' and LI variants.
        Dim hash As Byte() = conv.SHA256BtB(conv.readFile64String(filePath))

        Dim descriptor As Byte() = conv.StringToByteArray(descriptorS)
        Dim descriptorHash As Byte() = conv.SHA256BtB(descriptorS)

        If fileSize <= LimitFileSize Then
            If file.Length <= FileChunkSize Then
                ris = service.sendDocumentFP(token, fileName, file, hash, descriptor, descriptorHash, True, Stato)
            Else
                Dim chunks As Integer = fileSize \ FileChunkSize

                For i As Integer = 0 To chunks

                    Dim element As Integer = 0

                    Dim start As Integer = FileChunkSize * i

                    If i = chunks Then
                        'Prendo gli ultimi n byte del file
                        Dim last_elements As Integer = fileSize - i * FileChunkSize

                        'prendo gli ultimi byte
                        Dim last_file(last_elements - 1) As Byte

                        For j As Integer = start To (last_elements + start - 1)
                            last_file(element) = file(j)
                            element += 1
                        Next

                        element = 0

                        ris = service.sendDocumentFP(token, fileName, last_file, hash, descriptor, descriptorHash, True, Stato)

                        token = ris.token
                    Else
                        Dim temp_file(FileChunkSize - 1) As Byte

                        For j As Integer = start To ((i + 1) * FileChunkSize - 1)
                            temp_file(element) = file(j)
                            element += 1
                        Next

                        ris = service.sendDocumentFP(token, fileName, temp_file, hash, descriptor, descriptorHash, False, Stato)

                        token = ris.token
                    End If
                Next
            End If
        Else
            Return ResponseCast(ris)
        End If

        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Sends a file with no descriptor through sendDocumentsFP; unlike sendDocuments, intermediate
    ''' chunks send Nothing for the hash and only the final chunk carries it.
    ''' </summary>
    Public Function sendDocumentsFP(ByVal token As String, ByVal fileName As String, ByVal filePath As String, ByVal isLast As Boolean, ByVal Stato As String) As FatelReturn
        Dim emptyArray As Byte() = Nothing
        Dim LimitFileSize As Integer = 20000000
        Dim FileChunkSize As Integer = 1000000

        Dim ris As New WSValnotia1.fatelwV2Return

        Dim conv As New Converter

        Dim file As Byte() = conv.readFileByteArray(filePath)
        Dim fileSize As Integer = file.Length
        Dim hash As Byte() = conv.SHA256ByteArray(filePath)

        If fileSize <= LimitFileSize Then
            If file.Length <= FileChunkSize Then
                ' Single call with hash, last flag True and Stato.
                ris = service.sendDocumentsFP(token, fileName, file, hash, True, Stato)
            Else
                Dim chunks As Integer = fileSize \ FileChunkSize

                For i As Integer = 0 To chunks

                    Dim element As Integer = 0

                    Dim start As Integer = FileChunkSize * i

                    If i = chunks Then
                        'Prendo gli ultimi n byte del file
                        Dim last_elements As Integer = fileSize - i * FileChunkSize

                        'prendo gli ultimi byte
                        Dim last_file(last_elements - 1) As Byte

                        For j As Integer = start To (last_elements + start - 1)
                            last_file(element) = file(j)
                            element += 1
                        Next

                        element = 0

                        ris = service.sendDocumentsFP(token, fileName, last_file, hash, True, Stato)

                        token = ris.token
                    Else
                        Dim temp_file(FileChunkSize - 1) As Byte

                        For j As Integer = start To ((i + 1) * FileChunkSize - 1)
                            temp_file(element) = file(j)
                            element += 1
                        Next

                        ' Intermediate chunks pass emptyArray in the hash slot with the last flag
                        ' False.
                        ris = service.sendDocumentsFP(token, fileName, temp_file, emptyArray, False, Stato)

                        token = ris.token
                    End If
                Next
            End If
        Else
            Return ResponseCast(ris)
        End If

        Return ResponseCast(ris)
    End Function

    ''' <summary>
    ''' Shows a message in a new non-modal window holding a filling, multi-line TextBox; every
    ''' guarded service call uses it for error reporting.
    ''' </summary>
    Public Sub Msg(ByVal strMessage As String, ByVal strTitle As String)
        Dim txtMessage As New TextBox
        txtMessage.Text = strMessage
        txtMessage.Show()
        ' A TextBox only appears inside a window, so it goes in a form titled strTitle.
        txtMessage.Multiline = True
        txtMessage.Dock = DockStyle.Fill
        Dim frmMessage As New Form
        frmMessage.Text = strTitle
        frmMessage.Controls.Add(txtMessage)
        ' Show is non-modal, so Msg returns immediately and the calling function continues before
        ' the user closes the window.
        frmMessage.Show()
    End Sub

    ''' <summary>
    ''' Reverse of ResponseCast: copies code, message, token and response from a FatelReturn into a
    ''' new proxy fatelwV2Return.
    ''' </summary>
    Private Function fatelwV2ReturnCast(ByVal risposta As FatelReturn) As WSValnotia1.fatelwV2Return
        Dim responseris As New WSValnotia1.fatelwV2Return
        responseris.code = risposta.code
        responseris.message = risposta.message
        responseris.token = risposta.token
        responseris.response = risposta.response
        Return responseris
    End Function

    ''' <summary>
    ''' Builds a new proxy fatelwV2Cedente by copying each field of the caller's FatelCedente;
    ''' insCedente and updCedente send this copy.
    ''' </summary>
    Private Function fatelwV2CedenteCast(ByVal cedente As FatelCedente) As WSValnotia1.fatelwV2Cedente
        Dim responseris As New WSValnotia1.fatelwV2Cedente


        responseris.attivo = cedente.attivo
        responseris.cap = cedente.cap
        responseris.capitaleSociale = cedente.capitaleSociale
        responseris.codiceFirma = cedente.codiceFirma
        responseris.codiceFiscale = cedente.codiceFiscale
        responseris.cognome = cedente.cognome
        responseris.comune = cedente.comune
        responseris.dataAttivazione = cedente.dataAttivazione
        responseris.dataScadenza = cedente.dataScadenza
        responseris.denominazione = cedente.denominazione
        responseris.identificativoConservazione = cedente.identificativoConservazione
        responseris.indirizzo = cedente.indirizzo
        responseris.localita = cedente.localita
        responseris.nazione = cedente.nazione
        responseris.nome = cedente.nome
        responseris.numeroCivico = cedente.numeroCivico
        responseris.numeroRea = cedente.numeroRea
        responseris.numeroTelefono1 = cedente.numeroTelefono1
        responseris.numeroTelefono2 = cedente.numeroTelefono2
        responseris.prefissoTelefono1 = cedente.prefissoTelefono1
        responseris.prefissoTelefono2 = cedente.prefissoTelefono2
        responseris.provincia = cedente.provincia
        responseris.socioUnico = cedente.socioUnico
        responseris.statoLiquidazione = cedente.statoLiquidazione
        responseris.tipoFirma = cedente.tipoFirma
        responseris.tipoTelefono1 = cedente.tipoTelefono1
        responseris.tipoTelefono2 = cedente.tipoTelefono2
        responseris.ufficioRea = cedente.ufficioRea
        responseris.email = cedente.email
        ' The source property is fatturazzionePassiva and the target fatturazionePassiva; the
        ' names differ in spelling but carry the same value.
        responseris.fatturazionePassiva = cedente.fatturazzionePassiva

        Return responseris
    End Function


    ''' <summary>
    ''' Copies the four result fields from the proxy type into the COM-visible FatelReturn. After a
    ''' failed call it receives the freshly built object, so the caller gets that object's default
    ''' values.
    ''' </summary>
    Private Function ResponseCast(ByVal risposta As WSValnotia1.fatelwV2Return) As FatelReturn
        Dim responseris As New FatelReturn
        responseris.code = risposta.code
        responseris.message = risposta.message
        responseris.token = risposta.token
        responseris.response = risposta.response
        Return responseris
    End Function

    ''' <summary>
    ''' Copies a proxy cedente into a FatelCedente; it sets the same fields as fatelwV2CedenteCast
    ''' except email and fatturazionePassiva, which stay at their defaults.
    ''' </summary>
    Private Function CedenteCast(ByVal cedente As WSValnotia1.fatelwV2Cedente) As FatelCedente
        Dim responseris As New FatelCedente


        responseris.attivo = cedente.attivo
        responseris.cap = cedente.cap
        responseris.capitaleSociale = cedente.capitaleSociale
        responseris.codiceFirma = cedente.codiceFirma
        responseris.codiceFiscale = cedente.codiceFiscale
        responseris.cognome = cedente.cognome
        responseris.comune = cedente.comune
        responseris.dataAttivazione = cedente.dataAttivazione
        responseris.dataScadenza = cedente.dataScadenza
        responseris.denominazione = cedente.denominazione
        responseris.identificativoConservazione = cedente.identificativoConservazione
        responseris.indirizzo = cedente.indirizzo
        responseris.localita = cedente.localita
        responseris.nazione = cedente.nazione
        responseris.nome = cedente.nome
        responseris.numeroCivico = cedente.numeroCivico
        responseris.numeroRea = cedente.numeroRea
        responseris.numeroTelefono1 = cedente.numeroTelefono1
        responseris.numeroTelefono2 = cedente.numeroTelefono2
        responseris.prefissoTelefono1 = cedente.prefissoTelefono1
        responseris.prefissoTelefono2 = cedente.prefissoTelefono2
        responseris.provincia = cedente.provincia
        responseris.socioUnico = cedente.socioUnico
        responseris.statoLiquidazione = cedente.statoLiquidazione
        responseris.tipoFirma = cedente.tipoFirma
        responseris.tipoTelefono1 = cedente.tipoTelefono1
        responseris.tipoTelefono2 = cedente.tipoTelefono2
        responseris.ufficioRea = cedente.ufficioRea

        Return responseris
    End Function

    ''' <summary>
    ''' Asks the hub for the endpoint tied to the credentials and returns it with
    ''' "/services/fatelwV2?wsdl" appended; any missing value or exception leads to the configured
    ''' settings URL with "?wsdl".
    ''' </summary>
    Private Function getProperEndPoint(ByVal userName As String, ByVal password As String) As String
        Dim ris As New WSValnotia1.fatelwV2Return


        Try
            Dim doc As New XmlDocument

            ' This call goes to whatever Url the shared proxy holds at this moment, since the
            ' endpoint has not been replaced yet.
            ris = service.getHub(userName, password)

            ' In Visual Basic a Nothing string compares equal to "", so a missing response also
            ' skips the XML parse and falls through to the settings URL.
            If ris.response <> "" Then
                doc.LoadXml(ris.response)

                ' Takes the text of the first "url" element; if there is none, Item(0) returns
                ' Nothing and reading InnerText throws, which the Catch below handles.
                Dim p As String = doc.GetElementsByTagName("url").Item(0).InnerText

                If p <> "" Then
                    Return p & "/services/fatelwV2?wsdl"
                End If
            End If
        Catch ex As Exception
            ' Shows a fixed message instead of the exception text, then falls through to the
            ' settings URL.
            Msg("Errore Digital Hub", "Errore durante l'assegnazione del Web Service")
        End Try
        ' Fallback reached after a failed parse, an empty response, an empty url element or any
        ' exception.
        Return My.Settings.WebServiceALVOVIA_WSValnotia1_fatelwV2Service & "?wsdl"
    End Function
End Class
