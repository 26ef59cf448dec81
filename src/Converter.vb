''' <summary>
''' File and string conversions used by WebServiceALVOVIA before a service call: file contents,
''' their SHA-256 hashes and base64 form, and the ids that a COM caller passes as an Object.
''' Strings become bytes as UTF-8 everywhere, so a hash taken from a string matches the bytes sent.
''' </summary>
Public Class Converter

    Public Function readFileByteArray(ByVal path As String) As Byte()
        Return IO.File.ReadAllBytes(path)
    End Function

    Public Function SHA256ByteArray(ByVal path As String) As Byte()
        Using sha As Security.Cryptography.SHA256 = Security.Cryptography.SHA256.Create()
            Return sha.ComputeHash(readFileByteArray(path))
        End Using
    End Function

    Public Function StringToByteArray(ByVal s As String) As Byte()
        Return Text.Encoding.UTF8.GetBytes(s)
    End Function

    Public Function SHA256BtB(ByVal s As String) As Byte()
        Using sha As Security.Cryptography.SHA256 = Security.Cryptography.SHA256.Create()
            Return sha.ComputeHash(StringToByteArray(s))
        End Using
    End Function

    Public Function readFile64String(ByVal path As String) As String
        Return Convert.ToBase64String(readFileByteArray(path))
    End Function

    Public Function readFile64ByteArray(ByVal path As String) As Byte()
        Return StringToByteArray(readFile64String(path))
    End Function

    ''' <summary>
    ''' A String is one id. An array or collection, as a COM caller passes it, gives its elements.
    ''' </summary>
    Public Function ObjectToStringArray(ByVal o As Object) As String()
        If TypeOf o Is String Then
            Return New String() {CStr(o)}
        End If
        Dim ids As New List(Of String)
        For Each item As Object In CType(o, IEnumerable)
            ids.Add(CStr(item))
        Next
        Return ids.ToArray()
    End Function
End Class
