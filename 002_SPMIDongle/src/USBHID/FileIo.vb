Imports System.Runtime.InteropServices
Imports Microsoft.Win32.SafeHandles

Namespace USBHID
    ''' <summary>
    ''' Win32 CreateFile binding and the access, share and creation constants used to open HID
    ''' device paths.
    ''' </summary>
    Friend NotInheritable Class FileIO


        ' FILE_SHARE_READ allows other programs to read the file or device while
        ' it is opened by this program.
        Friend Const FILE_SHARE_READ As Integer = 1

        ' FILE_SHARE_WRITE allows other programs to write to the file or device
        ' while it is opened by this program.
        Friend Const FILE_SHARE_WRITE As Integer = 2

        ''' <summary>
        ''' Fails rather than creating anything when the path does not exist, which is what device
        ''' paths need.
        ''' </summary>
        Friend Const OPEN_EXISTING As Integer = 3

        ' Flags control reading and writing and Overlapped operation
        Friend Const GENERIC_READ As UInteger = &H80000000UI
        ''' <summary>
        ''' GENERIC_READ is UInteger because 0x80000000 exceeds the Integer range. Callers OR the
        ''' two together for read/write access.
        ''' </summary>
        Friend Const GENERIC_WRITE As UInteger = &H40000000

        'Decleration stuff
        <DllImport("kernel32.dll", CharSet:=CharSet.Auto, SetLastError:=True)> _
        Public Shared Function CreateFile(ByVal lpFileName As String, ByVal dwDesiredAccess As UInteger, _
         ByVal dwShareMode As Integer, ByVal lpSecurityAttributes As IntPtr, _
         ByVal dwCreationDisposition As Integer, ByVal dwFlagsAndAttributes As Integer, _
         ByVal hTemplateFile As Integer) As SafeFileHandle
        End Function


    End Class
End Namespace
