Imports System.Management

''' <summary>
''' Builds a machine identifier from two WMI values: the processor ID reported by Win32_Processor
''' and the volume serial number of drive C:. GetUniqueID reads both, pads the shorter one with
''' spaces to the length of the longer, XORs their ASCII bytes position by position and returns the
''' result as Base64. The two getters are independent of each other, so they can be called in any
''' order.
''' </summary>
Public Class cHardware
#Region " Methods for SystemProcessorId "

    Public Shared Function GetProcessorId() As String
        Dim ProcID As String = String.Empty
        Dim query As New SelectQuery("Win32_processor")
        Using search As New ManagementObjectSearcher(query)
            Using results As ManagementObjectCollection = search.Get()
                For Each info As ManagementObject In results
                    ' Each instance found overwrites ProcID, so only the last one enumerated is
                    ' kept; if the query returns no instances, the empty string is returned.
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
        ' For example, a CPU ID of "ABCD" and a serial of "12" give "12  " as the HDD string; when
        ' the lengths are equal the Else branch runs and PadRight changes nothing.
        If cpuID.Length > hddID.Length Then
            cpuLong = cpuID
            hddLong = hddID.PadRight(cpuID.Length)
        Else
            cpuLong = cpuID.PadRight(hddID.Length)
            hddLong = hddID
        End If
        Dim cpuBytes() As Byte = System.Text.Encoding.ASCII.GetBytes(cpuLong)
        Dim hddBytes() As Byte = System.Text.Encoding.ASCII.GetBytes(hddLong)

        ' ASCII yields one byte per character, so both arrays have the same length after padding
        ' and hddBytes(i) is always in range.
        For i As Integer = 0 To cpuBytes.Length - 1
            cpuBytes(i) = cpuBytes(i) Xor hddBytes(i)
        Next

        Return Convert.ToBase64String(cpuBytes)

    End Function

#End Region

End Class
