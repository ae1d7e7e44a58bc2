' Stand-in for Windows' Scripting.FileSystemObject, which ShowDriveInfo makes with CreateObject.
' It has only the members called there. This machine has one root for every drive letter, so each
' drive is the root file system, with its type and its file system id as the serial number.
Imports System.IO
Imports System.Runtime.InteropServices

<ProgId("Scripting.FileSystemObject")>
Public Class FileSystemObject

    Public Function GetAbsolutePathName(ByVal pathSpec As String) As String
        If pathSpec Like "[A-Za-z]:*" Then Return pathSpec
        Return Path.GetFullPath(pathSpec)
    End Function

    Public Function GetDriveName(ByVal pathSpec As String) As String
        If pathSpec Like "[A-Za-z]:*" Then Return pathSpec.Substring(0, 2)
        Return ""
    End Function

    Public Function GetDrive(ByVal driveSpec As String) As Drive
        Return New Drive
    End Function
End Class

Public Class Drive
    Private Declare Function statvfs Lib "libc" (ByVal path As String, ByVal buf As Byte()) As Integer

    ' The numbers of the Scripting library: 0 unknown, 1 removable, 2 fixed, 3 network, 4 CD-ROM,
    ' 5 RAM disk; System.IO.DriveType counts the same kinds one higher.
    Public ReadOnly Property DriveType As Integer
        Get
            Return Math.Max(0, CInt(New DriveInfo("/").DriveType) - 1)
        End Get
    End Property

    ' The low half of f_fsid, which struct statvfs holds after eight 64-bit counts.
    Public ReadOnly Property SerialNumber As Integer
        Get
            Dim buf(127) As Byte
            If statvfs("/", buf) <> 0 Then Throw New IOException("statvfs failed on /")
            Return BitConverter.ToInt32(buf, 64)
        End Get
    End Property
End Class
