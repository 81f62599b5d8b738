''' <summary>
''' Pins down how cHardware.GetUniqueID is built: the processor ID and disk serial, the shorter
''' padded with spaces to the longer, XORed character by character and Base64-encoded, giving the
''' same value on each call.
''' </summary>
Public Class HardwareTests

    <Fact>
    Public Sub UniqueIdIsProcessorIdXorDiskSerialAndStable()
        Dim Width As Integer = Math.Max(cHardware.GetProcessorId().Length, cHardware.GetHDDSerialNumber().Length)
        Dim Cpu As String = cHardware.GetProcessorId().PadRight(Width)
        Dim Hdd As String = cHardware.GetHDDSerialNumber().PadRight(Width)
        Dim Id() As Byte = Convert.FromBase64String(cHardware.GetUniqueID())
        Assert.Equal(Width, Id.Length)
        For i As Integer = 0 To Width - 1
            Assert.Equal(AscW(Cpu(i)) Xor AscW(Hdd(i)), CInt(Id(i)))
        Next
        Assert.Equal(cHardware.GetUniqueID(), cHardware.GetUniqueID())
    End Sub
End Class
