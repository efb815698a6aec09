' Stand-in for the disk that WMI reads (System.Management), which Mono does not implement. It
' answers Win32_LogicalDisk's VolumeSerialNumber with a serial fixed for this machine, taken from
' /etc/machine-id, the same on every run. It passes nothing: the licence compares it with the
' serial its first run stored.
Namespace Global.System.Management

    Public Class ManagementObject
        Private ReadOnly Netunim As New Dictionary(Of String, Object)

        Public Sub New(path As String)
        End Sub

        Public Sub [Get]()
            Dim MachineId As String = IO.File.ReadAllText("/etc/machine-id").Trim()
            Netunim("VolumeSerialNumber") = MachineId.Substring(0, 8).ToUpperInvariant()
        End Sub

        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                Return Netunim(propertyName)
            End Get
        End Property
    End Class

End Namespace
