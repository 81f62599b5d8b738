Imports System.Management

Public Class cHardware
#Region " Methods for SystemProcessorId "

    Public Shared Function GetProcessorId() As String
        Dim ProcID As String = String.Empty
        Dim query As New SelectQuery("Win32_processor")
        Using search As New ManagementObjectSearcher(query)
            Using results As ManagementObjectCollection = search.Get()
                For Each info As ManagementObject In results
                    ProcID = info("processorId").ToString()
                Next
            End Using
        End Using

        Return ProcID
    End Function

    Public Shared Function GetHDDSerialNumber() As String
        Using disk As New ManagementObject( _
             "Win32_LogicalDisk.DeviceID=""C:""")

            Dim diskProperty As PropertyData = disk.Properties("VolumeSerialNumber")
            Return diskProperty.Value.ToString()
        End Using
    End Function
#End Region

#Region " Methods for Generating MachineId "

    Public Shared Function GetUniqueID() As String
        Dim cpuID As String = GetProcessorId()
        Dim hddID As String = GetHDDSerialNumber()
        Dim cpuLong As String = String.Empty
        Dim hddLong As String = String.Empty
        If cpuID.Length > hddID.Length Then
            cpuLong = cpuID
            hddLong = hddID.PadRight(cpuID.Length)
        Else
            cpuLong = cpuID.PadRight(hddID.Length)
            hddLong = hddID
        End If
        Dim shdCPU() As Byte = System.Text.Encoding.ASCII.GetBytes(cpuLong)
        Dim shdHDD() As Byte = System.Text.Encoding.ASCII.GetBytes(hddLong)

        For i As Integer = 0 To shdCPU.Length - 1
            Dim b As Integer = shdCPU(i)
            Dim c As Integer = shdHDD(i)
            Dim xor1 As Integer = b Xor c
            shdCPU(i) = CType(xor1, Byte)
        Next

        Dim shdStr As String = Convert.ToBase64String(shdCPU)

        Return shdStr

    End Function

#End Region

End Class
