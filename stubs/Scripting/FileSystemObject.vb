' Stand-in for Windows' Scripting runtime (a COM server, not to be had here): only the members the
' program calls. Drive C:, the system volume, is the root filesystem "/" here; its serial number is
' that volume's filesystem id, read with libc's statvfs.
Public Class FileSystemObject
    Public Function GetDrive(ByVal driveSpec As String) As Drive
        Return New Drive(If(driveSpec.ToUpper().StartsWith("C:"), "/", driveSpec))
    End Function
End Class

Public Class Drive
    Private Declare Function statvfs Lib "libc" (ByVal path As String, ByVal buf As Byte()) As Integer
    Private ReadOnly path As String

    Friend Sub New(ByVal path As String)
        Me.path = path
    End Sub

    Public ReadOnly Property SerialNumber() As Integer
        Get
            Dim buf(255) As Byte
            If statvfs(path, buf) <> 0 Then Throw New IO.IOException("statvfs failed: " & path)
            ' f_fsid follows eight fields of the platform's word size; its low 32 bits
            Return BitConverter.ToInt32(buf, 8 * IntPtr.Size)
        End Get
    End Property
End Class
