' Stand-in for System.Management.ManagementObject (WMI), which Mono doesn't implement. It knows
' one object, win32_logicaldisk.deviceid="C:", whose VolumeSerialNumber it reads as this
' machine's own serial: the first 8 hex digits of /etc/machine-id, upper-case.
Public Class ManagementObject

    Private path As String
    Private properties As New Collections.Generic.Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

    Public Sub New(ByVal path As String)
        Me.path = path
    End Sub

    Public Sub [Get]()
        If Not path.Equals("win32_logicaldisk.deviceid=""C:""", StringComparison.OrdinalIgnoreCase) Then
            Throw New NotSupportedException("No stand-in for " + path)
        End If
        properties("VolumeSerialNumber") = IO.File.ReadAllText("/etc/machine-id").Substring(0, 8).ToUpperInvariant()
    End Sub

    Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
        Get
            Return properties(propertyName)
        End Get
    End Property

End Class
