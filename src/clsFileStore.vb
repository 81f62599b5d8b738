Imports System.IO
Imports System.Text
Imports System.Security.Cryptography

''' <summary>
''' Fetches encrypted content from a SOAP file-store service and decrypts it with a fixed key; its
''' helpers then turn Base64 payloads into a file, a string or a stream. Encrypt and Decrypt derive
''' the key and IV identically, so each one's output round-trips through the other.
''' </summary>
Public Class clsFileStore
    Private Const FileEncryptionKey As String = "<FILE_ENCRYPTION_KEY>"
    ''' <summary>
    ''' Produces an encrypted placeholder ID in the same Base64 ciphertext format that Decrypt
    ''' accepts.
    ''' </summary>
    Public Shared Function GetDummyVSCOMID() As String
        Return Encrypt("BYPASS", FileEncryptionKey)
    End Function
    Public Shared Function GetFile(ByVal UserName As String, ByVal Password As String, ByVal FileID As Integer, ByVal VSCOMID As String, ByVal SoftwareId As String) As String
        Dim value As String
        Dim FileStoreClient As New FileStore.CANM8FileStoreSoapClient
        value = FileStoreClient.GetFileById(UserName, Password, FileID, VSCOMID, SoftwareId)
        FileStoreClient = Nothing
        ' An empty reply returns "" without attempting decryption, which would otherwise fail on
        ' empty input.
        If value.Length > 0 Then
            value = Decrypt(value, FileEncryptionKey)
            Return value
        End If
        Return ""
    End Function
    Private Shared Function EncodeString(ByVal Data As String) As String
        Return System.Uri.EscapeDataString(Data)
    End Function

    Private Shared Function DecodeString(ByVal Data As String) As String
        ' Treats '+' as a space, as form-style encoding does, which UnescapeDataString alone does
        ' not do.
        Data = Data.Replace("+", " ")
        Return System.Uri.UnescapeDataString(Data)
    End Function
    Public Shared Function SaveToFile(ByVal Decode As String, ByVal FileName As String) As Boolean
        Dim Bin() As Byte

        Bin = System.Convert.FromBase64String(Decode)
        ' The delete is required because FileMode.CreateNew throws if the file already exists.
        If File.Exists(FileName) Then
            File.Delete(FileName)
        End If

        Dim FStream As New FileStream(FileName, FileMode.CreateNew)
        FStream.Write(Bin, 0, Bin.Length)
        FStream.Close()
        FStream = Nothing
        Return True
    End Function
    Public Shared Function SaveToString(ByVal Decode As String) As String
        Dim Bin() As Byte

        Dim Result As String

        Bin = System.Convert.FromBase64String(Decode)
        Result = System.Text.Encoding.UTF8.GetString(Bin)

        Return Result
    End Function
    Public Shared Function SaveToMemoryStream(ByVal Decode As String) As MemoryStream
        Dim Bin() As Byte

        Bin = System.Convert.FromBase64String(Decode)
        Dim Result As MemoryStream = New MemoryStream
        Result.Write(Bin, 0, Bin.Length)
        ' Rewinds the stream so the caller reads from the first byte rather than from the end.
        Result.Position = 0

        Return Result
    End Function
    Public Shared Function GetException(ByVal ErrorString As String) As String
        Dim FirstString As String()
        Dim SecondString As String()

        ' For example, "Error System.Exception: Not found at X.Y" gives "Not found"; text without
        ' the marker gives "".
        FirstString = Split(ErrorString, "System.Exception:")
        If FirstString.GetLength(0) > 1 Then
            SecondString = Split(FirstString(1), " at ")
            Return Trim(SecondString(0))
        End If
        Return ""
    End Function
    Public Shared Function Encrypt(ByVal text As String, ByVal key As String) As String
        Try
            Dim DESalg As TripleDESCryptoServiceProvider = New TripleDESCryptoServiceProvider()
            Dim UE As UnicodeEncoding = New UnicodeEncoding()
            Dim dataToEncrypt As Byte()
            ' UnicodeEncoding is UTF-16 little-endian, so Decrypt must read the plaintext back
            ' with the same encoding.
            dataToEncrypt = UE.GetBytes(text)
            Dim ms As MemoryStream = New MemoryStream()
            Dim DerivedPassword As Rfc2898DeriveBytes
            Dim salt As Byte() = Encoding.ASCII.GetBytes("<SALT_PLACEHOLDER>")
            ' PBKDF2 with a fixed salt returns the same byte sequence for the same key on every
            ' call; the first 24 bytes become the key and the next 8 the IV, and Decrypt must take
            ' them in this same order.
            DerivedPassword = New Rfc2898DeriveBytes(key, salt)

            DESalg.Key = DerivedPassword.GetBytes(24)
            DESalg.IV = DerivedPassword.GetBytes(8)

            Dim encStream As CryptoStream = New CryptoStream(ms, DESalg.CreateEncryptor(), CryptoStreamMode.Write)
            encStream.Write(dataToEncrypt, 0, dataToEncrypt.Length)
            ' Writes the padded final block; without it the last block of ciphertext would be
            ' missing.
            encStream.FlushFinalBlock()
            Return Convert.ToBase64String(ms.ToArray)

        Catch ex As Exception
            Throw
        End Try

    End Function

    Public Shared Function Decrypt(ByVal text As String, ByVal key As String) As String
        Try

            Dim DESalg As TripleDESCryptoServiceProvider = New TripleDESCryptoServiceProvider()
            ' Matches Encrypt's UTF-16 little-endian encoding, with no byte order mark emitted, so
            ' writing to and reading back from msDec adds no extra bytes.
            Dim UE As UnicodeEncoding = New UnicodeEncoding(False, False)
            Dim dataToDecrypt As Byte()
            Dim DerivedPassword As Rfc2898DeriveBytes
            Dim salt As Byte() = Encoding.ASCII.GetBytes("<SALT_PLACEHOLDER>")
            DerivedPassword = New Rfc2898DeriveBytes(key, salt)
            dataToDecrypt = Convert.FromBase64String(text)
            Dim msDec As MemoryStream = New MemoryStream ' decrypted value
            Dim msEnc As MemoryStream = New MemoryStream(dataToDecrypt) ' encrypted value

            DESalg.Key = DerivedPassword.GetBytes(24)
            DESalg.IV = DerivedPassword.GetBytes(8)

            Dim encStream As CryptoStream = New CryptoStream(msEnc, DESalg.CreateDecryptor(), CryptoStreamMode.Read)

            ' Writes the decrypted text into msDec and returns it re-decoded, so the result equals
            ' Final.
            Dim writer As StreamWriter = New StreamWriter(msDec, UE)
            Dim decStream As StreamReader = New StreamReader(encStream, UE)
            Dim Final As String = decStream.ReadToEnd ' read decrypted string back 
            writer.Write(Final) ' send decrypted string forwards
            writer.Flush()

            encStream.Clear()
            DESalg.Clear()

            Return UE.GetString(msDec.ToArray)
        Catch ex As Exception
            Throw
        End Try
    End Function

End Class
