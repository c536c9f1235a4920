' A plain stand-in for a USB pen drive, a device that cannot be had here: Mono on Linux never
' reports a drive as Removable. Compiled into Galtador only where the Windows hosts are missing, its
' DriveInfo takes the place of System.IO's for Galtador's code, and My.Computer.FileSystem.Drives
' lists its drives: the drive roots named in the environment variable GALTADOR_PENDRIVES (such as
' E:\, several separated by ;), each a ready removable drive. Unset, there is no pen drive.
Namespace Global.System.IO

    Friend Class DriveInfo
        Public ReadOnly Name As String
        Public ReadOnly DriveType As DriveType = DriveType.Removable
        Public ReadOnly IsReady As Boolean = True
        Public ReadOnly VolumeLabel As String = "PENDRIVE"

        Friend Sub New(ByVal name As String)
            Me.Name = name
        End Sub
    End Class
End Namespace

Namespace My

    Partial Friend Class MyComputer
        Private ReadOnly penDrives As New PenDriveFileSystem

        Public Shadows ReadOnly Property FileSystem() As PenDriveFileSystem
            Get
                Return penDrives
            End Get
        End Property
    End Class

    Friend Class PenDriveFileSystem
        Public ReadOnly Property Drives() As Global.System.IO.DriveInfo()
            Get
                Dim roots As String = If(Environment.GetEnvironmentVariable("GALTADOR_PENDRIVES"), "")
                Return roots.Split(New Char() {";"c}, StringSplitOptions.RemoveEmptyEntries).Select(Function(root) New Global.System.IO.DriveInfo(root.Trim())).ToArray()
            End Get
        End Property
    End Class
End Namespace
