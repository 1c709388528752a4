' Stand-in for the Windows Scripting Runtime (Scripting.FileSystemObject): only the drives and
' their serial numbers. Drive C:\ is this machine's root file system; its serial number is the
' first 8 hex digits of /etc/machine-id. Any other drive is missing and throws, as on Windows.

Namespace Scripting

    Public Interface FileSystemObject
        ReadOnly Property Drives() As Drives
    End Interface

    Public Class FileSystemObjectClass
        Implements FileSystemObject

        Public ReadOnly Property Drives() As Drives Implements FileSystemObject.Drives
            Get
                Return New Drives
            End Get
        End Property
    End Class

    Public Class Drives
        Default Public ReadOnly Property Item(ByVal Key As Object) As Drive
            Get
                If Not CStr(Key).ToUpperInvariant().StartsWith("C") Then
                    Throw New IOException("Drive not found: " & CStr(Key))
                End If
                Return New Drive
            End Get
        End Property
    End Class

    Public Class Drive
        Public ReadOnly Property SerialNumber() As Integer
            Get
                Return Convert.ToInt32(File.ReadAllText("/etc/machine-id").Substring(0, 8), 16)
            End Get
        End Property
    End Class

End Namespace
