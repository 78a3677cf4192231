' Stand-in for the Windows Script Runtime's FileSystemObject, which the add-in creates with
' CreateObject("Scripting.FileSystemObject") (found here through its ProgId) and asks for one
' thing: Drives(name).SerialNumber, the volume serial number of a drive. A drive here is the
' mounted volume that holds the named path ("\" or "/" is the root volume, as the add-in's
' paths begin on this machine); its serial number is the volume's file-system id (statvfs
' f_fsid), folded to 32 bits as a Windows volume serial number is.
Imports System.Runtime.InteropServices

Namespace Scripting
    <ProgId("Scripting.FileSystemObject")>
    Public Class FileSystemObject
        Public ReadOnly Property Drives As New Drives
    End Class

    Public Class Drives
        Default Public ReadOnly Property Item(Key As Object) As Drive
            Get
                Dim p As String = CStr(Key).Replace("\"c, "/"c)
                If Not IO.Directory.Exists(p) Then Throw New ArgumentException("Device unavailable: " & CStr(Key))
                Return New Drive(p)
            End Get
        End Property
    End Class

    Public Class Drive
        Public ReadOnly Property Path As String

        Friend Sub New(p As String)
            Path = p
        End Sub

        Public ReadOnly Property SerialNumber As Integer
            Get
                Dim buf As IntPtr = Marshal.AllocHGlobal(256)
                Try
                    If statvfs(Path, buf) <> 0 Then Throw New IO.IOException("statvfs failed for " & Path & ": error " & Marshal.GetLastWin32Error())
                    ' f_fsid follows the eight 8-byte counts of struct statvfs (64-bit glibc).
                    Return Marshal.ReadInt32(buf, 64) Xor Marshal.ReadInt32(buf, 68)
                Finally
                    Marshal.FreeHGlobal(buf)
                End Try
            End Get
        End Property

        <DllImport("libc", SetLastError:=True)>
        Private Shared Function statvfs(path As String, buf As IntPtr) As Integer
        End Function
    End Class
End Namespace
