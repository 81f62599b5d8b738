''' <summary>
''' Checks clsFileStore's static helpers without a service: Base64 text decoded to a file, a string
''' and a stream, Encrypt and Decrypt agreeing only under one key, and how GetException pulls a
''' message out of an error text.
''' </summary>
Public Class ClsFileStoreTests

    <Fact>
    Public Sub DecodesBase64ToFileTextAndStream()
        ' The ü makes the bytes non-ASCII, so the string and stream checks show that UTF-8
        ' decoding is kept.
        Dim Data() As Byte = Text.Encoding.UTF8.GetBytes("Setup für 1.0")
        Dim Encoded As String = Convert.ToBase64String(Data)
        Dim FileName As String = Path.GetTempFileName()
        Assert.True(clsFileStore.SaveToFile(Encoded, FileName))
        Assert.Equal(Data, File.ReadAllBytes(FileName))
        File.Delete(FileName)
        Assert.Equal("Setup für 1.0", clsFileStore.SaveToString(Encoded))
        Assert.Equal("Setup für 1.0", New StreamReader(clsFileStore.SaveToMemoryStream(Encoded)).ReadToEnd())
    End Sub

    <Fact>
    Public Sub DecryptGivesTheTextBackOnlyWithTheSameKey()
        Dim Secret As String = clsFileStore.Encrypt("Install für 1.0", "first key")
        Assert.Equal("Install für 1.0", clsFileStore.Decrypt(Secret, "first key"))
        ' A wrong key must fail with a CryptographicException, not return garbled text.
        Assert.Throws(Of Security.Cryptography.CryptographicException)(Function() clsFileStore.Decrypt(Secret, "second key"))
        Assert.Equal("BYPASS", clsFileStore.Decrypt(clsFileStore.GetDummyVSCOMID(), FileStoreService.FileEncryptionKey))
    End Sub

    <Fact>
    Public Sub GetExceptionTakesTheMessageAfterTheSystemExceptionMarker()
        Assert.Equal("Invalid password", clsFileStore.GetException("SoapException: Server error ---> System.Exception: Invalid password at Setup.Run()"))
        ' Text without the System.Exception marker gives an empty string.
        Assert.Equal("", clsFileStore.GetException("disk full"))
    End Sub
End Class
