Imports System.Runtime.InteropServices
Imports Microsoft.Win32.SafeHandles

Namespace USBHID
    ''' <summary>
    ''' hid.dll bindings used to find the adapter: the HID interface class GUID and a device's
    ''' vendor, product and version attributes.
    ''' </summary>
    Public Class clsHID

        ''' <summary>
        ''' Layout of the native HIDD_ATTRIBUTES. Size must hold Marshal.SizeOf of this structure
        ''' before HidD_GetAttributes is called.
        ''' </summary>
        <StructLayout(LayoutKind.Sequential)> _
        Public Structure HIDD_ATTRIBUTES
            Public Size As Integer
            Public VendorID As UInt16
            Public ProductID As UInt16
            Public VersionNumber As UInt16
        End Structure

        ''' <summary>
        ''' Filled by HidD_GetAttributes in clsSummitHIDInterface.FindTheHid.
        ''' </summary>
        Public DeviceAttributes As HIDD_ATTRIBUTES

        <DllImport("hid.dll", SetLastError:=True)> _
        Public Shared Sub HidD_GetHidGuid(ByRef HidGuid As System.Guid)
        End Sub

        <DllImport("hid.dll", SetLastError:=True)> _
        Public Shared Function HidD_GetAttributes(ByVal HidDeviceObject As SafeFileHandle, ByRef Attributes As HIDD_ATTRIBUTES) As Boolean
        End Function

    End Class
End Namespace
