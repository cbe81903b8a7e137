' Stand-in for the Windows disk query (WMI) of System.Management, which Mono does not implement.
' Only what the program calls: a Win32_LogicalDisk object whose VolumeSerialNumber is this
' machine's volume serial, taken as the first 8 hex digits of /etc/machine-id, upper case.
Imports System.Collections.Generic
Imports System.IO

Namespace System.Management

    Public Class ManagementObject
        Private ReadOnly properties As New Dictionary(Of String, Object)

        ' The path names the disk, such as Win32_LogicalDisk.DeviceID="C:"; this machine has one.
        Public Sub New(ByVal path As String)
        End Sub

        ' Reads the disk's properties, as the WMI query would.
        Public Sub [Get]()
            Dim machineId As String = File.ReadAllText("/etc/machine-id").Trim()
            properties("VolumeSerialNumber") = machineId.Substring(0, 8).ToUpperInvariant()
        End Sub

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Return properties(propertyName)
            End Get
        End Property
    End Class

End Namespace
