' A stand-in for WMI (System.Management), which Windows supplies and this machine lacks. It answers,
' from this machine, only the two queries cHardware makes: the processorId of Win32_processor, from
' /proc/cpuinfo, and the VolumeSerialNumber of Win32_LogicalDisk "C:", from /etc/machine-id.
Namespace System.Management

    Public Class SelectQuery
        Friend ReadOnly ClassName As String

        Public Sub New(ByVal className As String)
            Me.ClassName = className
        End Sub
    End Class

    Public Class ManagementObjectSearcher
        Implements IDisposable
        Private ReadOnly Query As SelectQuery

        Public Sub New(ByVal query As SelectQuery)
            Me.Query = query
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            ' This always returns one object named by the query's class name, whatever instances
            ' exist; WMI's Get returns one object for each instance the query matches.
            Return New ManagementObjectCollection From {New ManagementObject(Query.ClassName)}
        End Function

        ' The stand-in holds nothing to release.
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class ManagementObjectCollection
        Inherits Collections.Generic.List(Of ManagementObject)
        Implements IDisposable

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class PropertyData
        Public ReadOnly Value As Object

        Friend Sub New(ByVal value As Object)
            Me.Value = value
        End Sub
    End Class

    Public Class ManagementObject
        Implements IDisposable
        Private ReadOnly Path As String

        Public Sub New(ByVal path As String)
            Me.Path = path
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Return Properties(propertyName).Value
            End Get
        End Property

        Public ReadOnly Property Properties(ByVal propertyName As String) As PropertyData
            Get
                Select Case (Path & "." & propertyName).ToLowerInvariant()
                    Case "win32_processor.processorid"
                        Return New PropertyData(ProcessorId())
                    Case "win32_logicaldisk.deviceid=""c:"".volumeserialnumber"
                        Return New PropertyData(IO.File.ReadAllText("/etc/machine-id").Substring(0, 8).ToUpperInvariant())
                End Select
                ' Any other path or property throws ArgumentException here, whereas WMI throws a
                ' ManagementException for a property that is not found.
                Throw New ArgumentException("Not found: " & Path & " " & propertyName)
            End Get
        End Property

        ' The x86 vendor, family, model and stepping, or the Arm implementer, variant, part and
        ' revision, of the first processor, each as upper-case hex.
        Private Shared Function ProcessorId() As String
            Dim Result As String = String.Empty
            Dim Lines() As String = IO.File.ReadAllLines("/proc/cpuinfo")
            For Each Key As String In New String() {"vendor_id", "cpu family", "model", "stepping", "CPU implementer", "CPU variant", "CPU part", "CPU revision"}
                Dim Line As String = Array.Find(Lines, Function(l) l.Split(":"c)(0).Trim() = Key)
                If Line Is Nothing Then Continue For
                Dim Value As String = Line.Split(":"c)(1).Trim()
                Dim Number As Integer
                If Value.StartsWith("0x") Then
                    Result &= Value.Substring(2).ToUpperInvariant()
                ElseIf Integer.TryParse(Value, Number) Then
                    Result &= Number.ToString("X")
                Else
                    Result &= BitConverter.ToString(Text.Encoding.ASCII.GetBytes(Value)).Replace("-", "")
                End If
            Next
            Return Result
        End Function
    End Class
End Namespace
