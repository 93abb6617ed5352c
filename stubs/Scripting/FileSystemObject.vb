' Stand-in for the COM Scripting runtime (scrrun.dll), which this machine does not have: the
' FileSystemObject and Drive members that the licence code calls, answered from the host's own
' file system.
Imports System.IO
Imports System.Runtime.InteropServices

Namespace Scripting

    Public Class FileSystemObject

        ' The drive part of a path: "C:" for "C:\dir", the root ("/") for an absolute Unix path,
        ' "" where the path names none.
        Public Function GetDriveName(ByVal path As String) As String
            If path.Length >= 2 AndAlso path(1) = ":"c Then Return path.Substring(0, 2)
            If path.StartsWith("/") Then Return "/"
            Return ""
        End Function

        Public Function GetDrive(ByVal driveSpec As String) As Drive
            Return New Drive(driveSpec)
        End Function

    End Class

    Public Class Drive

        Private ReadOnly root As String

        Friend Sub New(ByVal driveSpec As String)
            If driveSpec.EndsWith(":") Then driveSpec &= "\"
            root = driveSpec
        End Sub

        Public ReadOnly Property TotalSize As Double
            Get
                Return New DriveInfo(root).TotalSize
            End Get
        End Property

        ' The volume's serial number; on Unix the file system id that statvfs reports.
        Public ReadOnly Property SerialNumber As Integer
            Get
                Dim info As New StatVfsData
                If statvfs(root, info) <> 0 Then Throw New IOException("statvfs failed for " & root)
                Return BitConverter.ToInt32(BitConverter.GetBytes(info.FileSystemId), 0)
            End Get
        End Property

        <StructLayout(LayoutKind.Sequential)>
        Private Structure StatVfsData
            Public BlockSize, FragmentSize, Blocks, BlocksFree, BlocksAvailable, Files, FilesFree, FilesAvailable, FileSystemId, Flags, NameMax As ULong
            <MarshalAs(UnmanagedType.ByValArray, SizeConst:=6)> Public Spare() As Integer
        End Structure

        <DllImport("libc", SetLastError:=True)>
        Private Shared Function statvfs(ByVal path As String, ByRef buf As StatVfsData) As Integer
        End Function

    End Class

End Namespace
